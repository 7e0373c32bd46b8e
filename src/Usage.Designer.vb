Partial Class Usage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Usage))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.USEMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsageActsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTngReport = New WELDEFEN.DsTngReport()
        Me.UsageReportDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.USEMainBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAddNewUsage = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelUsage = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPreview = New System.Windows.Forms.ToolStripDropDownButton()
        Me.UsageRelatedReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUseSummary1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUsageSummary2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUsageSummaryTimeGraph = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsageByRequestingAgencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsageCompensationBreakdownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsageActivyRelatedReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUseActSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUseActSummaryGraph = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUseActTotalsGraph = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUseActAlertEval = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsageActivityWeightsValuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USEMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.Go = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ApplyFilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmnuAllMain = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllRecords = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllRecordsThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllRecordsSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllRecordeSelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByHandlerOfficerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.subHandlerThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subByHandlerSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subByHandlerSelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmmnuK9Main = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9ShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9ShoeThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9ShowSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9ShowSelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmnuAllTypeRecordsMain = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeShowSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeShowSelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmnuAllRecordsToday = New System.Windows.Forms.ToolStripMenuItem()
        Me.mMnuByEnteredDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.subEnteredDateByHandler = New System.Windows.Forms.ToolStripMenuItem()
        Me.subEnteredDateAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboSecondList = New System.Windows.Forms.ToolStripComboBox()
        Me.CboSelList = New System.Windows.Forms.ToolStripComboBox()
        Me.btnSynchHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportNewRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectBlankRecordsForDeletionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsageActMaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboThirdList = New System.Windows.Forms.ToolStripComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbWrapOff = New System.Windows.Forms.RadioButton()
        Me.rbWrapOn = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteSelectedRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer7 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer8 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer9 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblLastMonth = New System.Windows.Forms.Label()
        Me.lblTngYear = New System.Windows.Forms.Label()
        Me.lblTngMonth = New System.Windows.Forms.Label()
        Me.USEMainTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.USEMainTableAdapter()
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter()
        Me.UsageReportDataTableAdapter = New WELDEFEN.DsTngReportTableAdapters.UsageReportDataTableAdapter()
        Me.UsageActsTableAdapter = New WELDEFEN.DsTngReportTableAdapters.UsageActsTableAdapter()
        Me.ReportViewer10 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USEMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsageActsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsageReportDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USEMainBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.USEMainBindingNavigator.SuspendLayout()
        CType(Me.USEMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        'USEMainBindingSource
        '
        Me.USEMainBindingSource.DataMember = "USEMain"
        Me.USEMainBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'UsageActsBindingSource
        '
        Me.UsageActsBindingSource.DataMember = "UsageActs"
        Me.UsageActsBindingSource.DataSource = Me.DsTngReport
        '
        'DsTngReport
        '
        Me.DsTngReport.DataSetName = "DsTngReport"
        Me.DsTngReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsageReportDataBindingSource
        '
        Me.UsageReportDataBindingSource.DataMember = "UsageReportData"
        Me.UsageReportDataBindingSource.DataSource = Me.DsTngReport
        '
        'USEMainBindingNavigator
        '
        Me.USEMainBindingNavigator.AddNewItem = Nothing
        Me.USEMainBindingNavigator.BindingSource = Me.USEMainBindingSource
        Me.USEMainBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.USEMainBindingNavigator.DeleteItem = Nothing
        Me.USEMainBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.ToolStripSeparator2, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddNewUsage, Me.BindingNavigatorSeparator, Me.btnDelUsage, Me.BindingNavigatorSeparator2, Me.btnPreview})
        Me.USEMainBindingNavigator.Location = New System.Drawing.Point(0, 26)
        Me.USEMainBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.USEMainBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.USEMainBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.USEMainBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.USEMainBindingNavigator.Name = "USEMainBindingNavigator"
        Me.USEMainBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.USEMainBindingNavigator.Size = New System.Drawing.Size(649, 25)
        Me.USEMainBindingNavigator.TabIndex = 0
        Me.USEMainBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'btnExit
        '
        Me.btnExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Image = Global.WELDEFEN.My.Resources.Resources.Close
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 22)
        Me.btnExit.Text = "&Close"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 22)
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
        'btnAddNewUsage
        '
        Me.btnAddNewUsage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNewUsage.ForeColor = System.Drawing.Color.Blue
        Me.btnAddNewUsage.Image = CType(resources.GetObject("btnAddNewUsage.Image"), System.Drawing.Image)
        Me.btnAddNewUsage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddNewUsage.Name = "btnAddNewUsage"
        Me.btnAddNewUsage.Size = New System.Drawing.Size(135, 22)
        Me.btnAddNewUsage.Text = "New Usage Record"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnDelUsage
        '
        Me.btnDelUsage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelUsage.ForeColor = System.Drawing.Color.Blue
        Me.btnDelUsage.Image = CType(resources.GetObject("btnDelUsage.Image"), System.Drawing.Image)
        Me.btnDelUsage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelUsage.Name = "btnDelUsage"
        Me.btnDelUsage.Size = New System.Drawing.Size(63, 22)
        Me.btnDelUsage.Text = "Delete"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnPreview
        '
        Me.btnPreview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsageRelatedReportsToolStripMenuItem, Me.UsageActivyRelatedReportsToolStripMenuItem})
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Blue
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(102, 22)
        Me.btnPreview.Text = "View Report"
        '
        'UsageRelatedReportsToolStripMenuItem
        '
        Me.UsageRelatedReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUseSummary1, Me.mnuUsageSummary2, Me.mnuUsageSummaryTimeGraph, Me.UsageByRequestingAgencyToolStripMenuItem, Me.UsageCompensationBreakdownToolStripMenuItem})
        Me.UsageRelatedReportsToolStripMenuItem.Name = "UsageRelatedReportsToolStripMenuItem"
        Me.UsageRelatedReportsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.UsageRelatedReportsToolStripMenuItem.Text = "Usage Related Reports..."
        '
        'mnuUseSummary1
        '
        Me.mnuUseSummary1.Name = "mnuUseSummary1"
        Me.mnuUseSummary1.Size = New System.Drawing.Size(261, 22)
        Me.mnuUseSummary1.Text = "Usage Summary Report"
        '
        'mnuUsageSummary2
        '
        Me.mnuUsageSummary2.Name = "mnuUsageSummary2"
        Me.mnuUsageSummary2.Size = New System.Drawing.Size(261, 22)
        Me.mnuUsageSummary2.Text = "Usage Time Summary Report"
        '
        'mnuUsageSummaryTimeGraph
        '
        Me.mnuUsageSummaryTimeGraph.Image = Global.WELDEFEN.My.Resources.Resources.GRAPH07
        Me.mnuUsageSummaryTimeGraph.Name = "mnuUsageSummaryTimeGraph"
        Me.mnuUsageSummaryTimeGraph.Size = New System.Drawing.Size(261, 22)
        Me.mnuUsageSummaryTimeGraph.Text = "Usage Time Summary Graph"
        '
        'UsageByRequestingAgencyToolStripMenuItem
        '
        Me.UsageByRequestingAgencyToolStripMenuItem.Name = "UsageByRequestingAgencyToolStripMenuItem"
        Me.UsageByRequestingAgencyToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.UsageByRequestingAgencyToolStripMenuItem.Text = "Usage By Requesting Agency"
        '
        'UsageCompensationBreakdownToolStripMenuItem
        '
        Me.UsageCompensationBreakdownToolStripMenuItem.Name = "UsageCompensationBreakdownToolStripMenuItem"
        Me.UsageCompensationBreakdownToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.UsageCompensationBreakdownToolStripMenuItem.Text = "Usage Compensation Summary"
        '
        'UsageActivyRelatedReportsToolStripMenuItem
        '
        Me.UsageActivyRelatedReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUseActSummary, Me.mnuUseActSummaryGraph, Me.mnuUseActTotalsGraph, Me.mnuUseActAlertEval, Me.UsageActivityWeightsValuesToolStripMenuItem})
        Me.UsageActivyRelatedReportsToolStripMenuItem.Name = "UsageActivyRelatedReportsToolStripMenuItem"
        Me.UsageActivyRelatedReportsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.UsageActivyRelatedReportsToolStripMenuItem.Text = "Usage Activity Related Reports..."
        '
        'mnuUseActSummary
        '
        Me.mnuUseActSummary.Name = "mnuUseActSummary"
        Me.mnuUseActSummary.Size = New System.Drawing.Size(263, 22)
        Me.mnuUseActSummary.Text = "Usage Activities Summary"
        '
        'mnuUseActSummaryGraph
        '
        Me.mnuUseActSummaryGraph.Image = Global.WELDEFEN.My.Resources.Resources.GRAPH07
        Me.mnuUseActSummaryGraph.Name = "mnuUseActSummaryGraph"
        Me.mnuUseActSummaryGraph.Size = New System.Drawing.Size(263, 22)
        Me.mnuUseActSummaryGraph.Text = "Usage Activities Summary Graph"
        '
        'mnuUseActTotalsGraph
        '
        Me.mnuUseActTotalsGraph.Image = Global.WELDEFEN.My.Resources.Resources.GRAPH07
        Me.mnuUseActTotalsGraph.Name = "mnuUseActTotalsGraph"
        Me.mnuUseActTotalsGraph.Size = New System.Drawing.Size(263, 22)
        Me.mnuUseActTotalsGraph.Text = "Usage Activities Totals Graph"
        '
        'mnuUseActAlertEval
        '
        Me.mnuUseActAlertEval.Name = "mnuUseActAlertEval"
        Me.mnuUseActAlertEval.Size = New System.Drawing.Size(263, 22)
        Me.mnuUseActAlertEval.Text = "Usage Alert Evaluation Report"
        '
        'UsageActivityWeightsValuesToolStripMenuItem
        '
        Me.UsageActivityWeightsValuesToolStripMenuItem.Name = "UsageActivityWeightsValuesToolStripMenuItem"
        Me.UsageActivityWeightsValuesToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.UsageActivityWeightsValuesToolStripMenuItem.Text = "Usage Finds Report"
        '
        'USEMainDataGridView
        '
        Me.USEMainDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.USEMainDataGridView.AutoGenerateColumns = False
        Me.USEMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Go, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn1})
        Me.USEMainDataGridView.DataSource = Me.USEMainBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.USEMainDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.USEMainDataGridView.Location = New System.Drawing.Point(0, 126)
        Me.USEMainDataGridView.Name = "USEMainDataGridView"
        Me.USEMainDataGridView.RowTemplate.Height = 24
        Me.USEMainDataGridView.Size = New System.Drawing.Size(649, 308)
        Me.USEMainDataGridView.TabIndex = 1
        '
        'Go
        '
        Me.Go.FillWeight = 20.0!
        Me.Go.HeaderText = "Go"
        Me.Go.Image = Global.WELDEFEN.My.Resources.Resources.NavForward
        Me.Go.MinimumWidth = 30
        Me.Go.Name = "Go"
        Me.Go.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Go.Width = 30
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "USE_Date"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "USE_ArriveTime"
        DataGridViewCellStyle5.Format = "t"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn9.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Arrival"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 45
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 45
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "USE_AgyNum"
        Me.DataGridViewTextBoxColumn2.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ref#"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "USE_Type"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 34
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 34
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "USE_LocAddress"
        Me.DataGridViewTextBoxColumn4.FillWeight = 140.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "USE_Handler"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Handler"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "USE_K9"
        Me.DataGridViewTextBoxColumn16.FillWeight = 45.0!
        Me.DataGridViewTextBoxColumn16.HeaderText = "K-9"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "USE_Narrative"
        Me.DataGridViewTextBoxColumn36.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn36.HeaderText = "Narrative"
        Me.DataGridViewTextBoxColumn36.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 70
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "USE_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "USE_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplyFilterToolStripMenuItem, Me.cboSecondList, Me.CboSelList, Me.btnSynchHome, Me.cboThirdList})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(649, 26)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ApplyFilterToolStripMenuItem
        '
        Me.ApplyFilterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mmnuAllMain, Me.ByHandlerOfficerToolStripMenuItem, Me.mmmnuK9Main, Me.mmnuAllTypeRecordsMain, Me.mmnuAllRecordsToday, Me.mMnuByEnteredDate})
        Me.ApplyFilterToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyFilterToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ApplyFilterToolStripMenuItem.Image = Global.WELDEFEN.My.Resources.Resources.FindHS
        Me.ApplyFilterToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ApplyFilterToolStripMenuItem.Name = "ApplyFilterToolStripMenuItem"
        Me.ApplyFilterToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.ApplyFilterToolStripMenuItem.Text = "&Show Me..."
        '
        'mmnuAllMain
        '
        Me.mmnuAllMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAllRecords, Me.mnuAllRecordsThisMonth, Me.mnuAllRecordsSelMonth, Me.mnuAllRecordeSelYear})
        Me.mmnuAllMain.Name = "mmnuAllMain"
        Me.mmnuAllMain.Size = New System.Drawing.Size(171, 22)
        Me.mmnuAllMain.Text = "Show All..."
        '
        'mnuAllRecords
        '
        Me.mnuAllRecords.Name = "mnuAllRecords"
        Me.mnuAllRecords.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllRecords.Text = "Show All Records"
        '
        'mnuAllRecordsThisMonth
        '
        Me.mnuAllRecordsThisMonth.Name = "mnuAllRecordsThisMonth"
        Me.mnuAllRecordsThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllRecordsThisMonth.Text = "All This Month"
        '
        'mnuAllRecordsSelMonth
        '
        Me.mnuAllRecordsSelMonth.Name = "mnuAllRecordsSelMonth"
        Me.mnuAllRecordsSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllRecordsSelMonth.Text = "All Selected Month"
        '
        'mnuAllRecordeSelYear
        '
        Me.mnuAllRecordeSelYear.Name = "mnuAllRecordeSelYear"
        Me.mnuAllRecordeSelYear.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllRecordeSelYear.Text = "All Selected Year"
        '
        'ByHandlerOfficerToolStripMenuItem
        '
        Me.ByHandlerOfficerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SubShowAll, Me.subHandlerThisMonth, Me.subByHandlerSelMonth, Me.subByHandlerSelYear})
        Me.ByHandlerOfficerToolStripMenuItem.Name = "ByHandlerOfficerToolStripMenuItem"
        Me.ByHandlerOfficerToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ByHandlerOfficerToolStripMenuItem.Text = "By Handler..."
        '
        'SubShowAll
        '
        Me.SubShowAll.Name = "SubShowAll"
        Me.SubShowAll.Size = New System.Drawing.Size(183, 22)
        Me.SubShowAll.Text = "Show All Records"
        '
        'subHandlerThisMonth
        '
        Me.subHandlerThisMonth.Name = "subHandlerThisMonth"
        Me.subHandlerThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subHandlerThisMonth.Text = "This Month"
        '
        'subByHandlerSelMonth
        '
        Me.subByHandlerSelMonth.Name = "subByHandlerSelMonth"
        Me.subByHandlerSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subByHandlerSelMonth.Text = "By Selected Month"
        '
        'subByHandlerSelYear
        '
        Me.subByHandlerSelYear.Name = "subByHandlerSelYear"
        Me.subByHandlerSelYear.Size = New System.Drawing.Size(183, 22)
        Me.subByHandlerSelYear.Text = "By Selected Year"
        '
        'mmmnuK9Main
        '
        Me.mmmnuK9Main.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuK9ShowAll, Me.mnuK9ShoeThisMonth, Me.mnuK9ShowSelMonth, Me.mnuK9ShowSelYear})
        Me.mmmnuK9Main.Name = "mmmnuK9Main"
        Me.mmmnuK9Main.Size = New System.Drawing.Size(171, 22)
        Me.mmmnuK9Main.Text = "By K-9..."
        '
        'mnuK9ShowAll
        '
        Me.mnuK9ShowAll.Name = "mnuK9ShowAll"
        Me.mnuK9ShowAll.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9ShowAll.Text = "Show All Records"
        '
        'mnuK9ShoeThisMonth
        '
        Me.mnuK9ShoeThisMonth.Name = "mnuK9ShoeThisMonth"
        Me.mnuK9ShoeThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9ShoeThisMonth.Text = "This Month"
        '
        'mnuK9ShowSelMonth
        '
        Me.mnuK9ShowSelMonth.Name = "mnuK9ShowSelMonth"
        Me.mnuK9ShowSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9ShowSelMonth.Text = "By Selected Month"
        '
        'mnuK9ShowSelYear
        '
        Me.mnuK9ShowSelYear.Name = "mnuK9ShowSelYear"
        Me.mnuK9ShowSelYear.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9ShowSelYear.Text = "By Selected Year"
        '
        'mmnuAllTypeRecordsMain
        '
        Me.mmnuAllTypeRecordsMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTypeShowAll, Me.mnuTypeThisMonth, Me.mnuTypeShowSelMonth, Me.mnuTypeShowSelYear})
        Me.mmnuAllTypeRecordsMain.Name = "mmnuAllTypeRecordsMain"
        Me.mmnuAllTypeRecordsMain.Size = New System.Drawing.Size(171, 22)
        Me.mmnuAllTypeRecordsMain.Text = "By Type..."
        '
        'mnuTypeShowAll
        '
        Me.mnuTypeShowAll.Name = "mnuTypeShowAll"
        Me.mnuTypeShowAll.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeShowAll.Text = "Show All Records"
        '
        'mnuTypeThisMonth
        '
        Me.mnuTypeThisMonth.Name = "mnuTypeThisMonth"
        Me.mnuTypeThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeThisMonth.Text = "This Month"
        '
        'mnuTypeShowSelMonth
        '
        Me.mnuTypeShowSelMonth.Name = "mnuTypeShowSelMonth"
        Me.mnuTypeShowSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeShowSelMonth.Text = "By Selected Month"
        '
        'mnuTypeShowSelYear
        '
        Me.mnuTypeShowSelYear.Name = "mnuTypeShowSelYear"
        Me.mnuTypeShowSelYear.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeShowSelYear.Text = "By Selected Year"
        '
        'mmnuAllRecordsToday
        '
        Me.mmnuAllRecordsToday.Name = "mmnuAllRecordsToday"
        Me.mmnuAllRecordsToday.Size = New System.Drawing.Size(171, 22)
        Me.mmnuAllRecordsToday.Text = "By Today's Date"
        '
        'mMnuByEnteredDate
        '
        Me.mMnuByEnteredDate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subEnteredDateByHandler, Me.subEnteredDateAll})
        Me.mMnuByEnteredDate.Name = "mMnuByEnteredDate"
        Me.mMnuByEnteredDate.Size = New System.Drawing.Size(171, 22)
        Me.mMnuByEnteredDate.Text = "By Entered Date"
        '
        'subEnteredDateByHandler
        '
        Me.subEnteredDateByHandler.Name = "subEnteredDateByHandler"
        Me.subEnteredDateByHandler.Size = New System.Drawing.Size(194, 22)
        Me.subEnteredDateByHandler.Text = "By Selected Handler"
        '
        'subEnteredDateAll
        '
        Me.subEnteredDateAll.Name = "subEnteredDateAll"
        Me.subEnteredDateAll.Size = New System.Drawing.Size(194, 22)
        Me.subEnteredDateAll.Text = "Show All Records"
        '
        'cboSecondList
        '
        Me.cboSecondList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboSecondList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSecondList.DropDownWidth = 155
        Me.cboSecondList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSecondList.ForeColor = System.Drawing.Color.Blue
        Me.cboSecondList.MaxDropDownItems = 15
        Me.cboSecondList.Name = "cboSecondList"
        Me.cboSecondList.Size = New System.Drawing.Size(121, 22)
        Me.cboSecondList.Visible = False
        '
        'CboSelList
        '
        Me.CboSelList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboSelList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboSelList.DropDownWidth = 155
        Me.CboSelList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboSelList.ForeColor = System.Drawing.Color.Blue
        Me.CboSelList.MaxDropDownItems = 15
        Me.CboSelList.Name = "CboSelList"
        Me.CboSelList.Size = New System.Drawing.Size(121, 22)
        '
        'btnSynchHome
        '
        Me.btnSynchHome.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSynchHome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportNewRecordsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.SelectBlankRecordsForDeletionToolStripMenuItem, Me.UsageActMaintenanceToolStripMenuItem, Me.ExportAndOverwriteAllToOracleToolStripMenuItem})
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
        'UsageActMaintenanceToolStripMenuItem
        '
        Me.UsageActMaintenanceToolStripMenuItem.Name = "UsageActMaintenanceToolStripMenuItem"
        Me.UsageActMaintenanceToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.UsageActMaintenanceToolStripMenuItem.Text = "Usage Act Maintenance"
        '
        'ExportAndOverwriteAllToOracleToolStripMenuItem
        '
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Name = "ExportAndOverwriteAllToOracleToolStripMenuItem"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Text = "Export Selected Records to Oracle"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = False
        '
        'cboThirdList
        '
        Me.cboThirdList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboThirdList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboThirdList.DropDownWidth = 155
        Me.cboThirdList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboThirdList.ForeColor = System.Drawing.Color.Blue
        Me.cboThirdList.MaxDropDownItems = 15
        Me.cboThirdList.Name = "cboThirdList"
        Me.cboThirdList.Size = New System.Drawing.Size(121, 22)
        Me.cboThirdList.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rbWrapOff)
        Me.GroupBox1.Controls.Add(Me.rbWrapOn)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(455, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 36)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Narrative details"
        '
        'rbWrapOff
        '
        Me.rbWrapOff.AutoSize = True
        Me.rbWrapOff.BackColor = System.Drawing.Color.Transparent
        Me.rbWrapOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbWrapOff.ForeColor = System.Drawing.Color.Black
        Me.rbWrapOff.Location = New System.Drawing.Point(106, 15)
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
        Me.rbWrapOn.Location = New System.Drawing.Point(13, 15)
        Me.rbWrapOn.Name = "rbWrapOn"
        Me.rbWrapOn.Size = New System.Drawing.Size(89, 18)
        Me.rbWrapOn.TabIndex = 0
        Me.rbWrapOn.TabStop = True
        Me.rbWrapOn.Text = "Show Details"
        Me.rbWrapOn.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(9, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 14)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Listing of Usage Records."
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = CType(255, Byte)
        Me.ColorWithAlpha1.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha1.Parent = Nothing
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = CType(255, Byte)
        Me.ColorWithAlpha2.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha2.Parent = Nothing
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteSelectedRecordToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(198, 26)
        '
        'DeleteSelectedRecordToolStripMenuItem
        '
        Me.DeleteSelectedRecordToolStripMenuItem.Name = "DeleteSelectedRecordToolStripMenuItem"
        Me.DeleteSelectedRecordToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.DeleteSelectedRecordToolStripMenuItem.Text = "Delete Selected Record"
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource1.Value = Me.AgencyInfoBindingSource
        ReportDataSource2.Name = "WELDEFENDataSet_USEMain"
        ReportDataSource2.Value = Me.USEMainBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseList.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(30, 326)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer1.TabIndex = 61
        Me.ReportViewer1.Visible = False
        '
        'ReportViewer2
        '
        ReportDataSource3.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource3.Value = Me.AgencyInfoBindingSource
        ReportDataSource4.Name = "WELDEFENDataSet_USEMain"
        ReportDataSource4.Value = Me.USEMainBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUsageSummary2.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(126, 326)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer2.TabIndex = 62
        Me.ReportViewer2.Visible = False
        '
        'ReportViewer3
        '
        ReportDataSource5.Name = "WELDEFENDataSet_USEMain"
        ReportDataSource5.Value = Me.USEMainBindingSource
        ReportDataSource6.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource6.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseTimeGraph.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(222, 326)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer3.TabIndex = 63
        Me.ReportViewer3.Visible = False
        '
        'ReportViewer4
        '
        ReportDataSource7.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource7.Value = Me.AgencyInfoBindingSource
        ReportDataSource8.Name = "DsTngReport_UsageActs"
        ReportDataSource8.Value = Me.UsageActsBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseActMonthHandle.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(318, 326)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer4.TabIndex = 64
        Me.ReportViewer4.Visible = False
        '
        'ReportViewer5
        '
        ReportDataSource9.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource9.Value = Me.AgencyInfoBindingSource
        ReportDataSource10.Name = "DsTngReport_UsageReportData"
        ReportDataSource10.Value = Me.UsageReportDataBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseActGraph.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(414, 326)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer5.TabIndex = 65
        Me.ReportViewer5.Visible = False
        '
        'ReportViewer6
        '
        ReportDataSource11.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource11.Value = Me.AgencyInfoBindingSource
        ReportDataSource12.Name = "DsTngReport_UsageReportData"
        ReportDataSource12.Value = Me.UsageReportDataBindingSource
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseActGraphTotals.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(510, 326)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer6.TabIndex = 66
        Me.ReportViewer6.Visible = False
        '
        'ReportViewer7
        '
        ReportDataSource13.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource13.Value = Me.AgencyInfoBindingSource
        ReportDataSource14.Name = "DsTngReport_UsageActs"
        ReportDataSource14.Value = Me.UsageActsBindingSource
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer7.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseActAlertEval.rdlc"
        Me.ReportViewer7.Location = New System.Drawing.Point(30, 370)
        Me.ReportViewer7.Name = "ReportViewer7"
        Me.ReportViewer7.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer7.TabIndex = 67
        Me.ReportViewer7.Visible = False
        '
        'ReportViewer8
        '
        ReportDataSource15.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource15.Value = Me.AgencyInfoBindingSource
        ReportDataSource16.Name = "DsTngReport_UsageActs"
        ReportDataSource16.Value = Me.UsageActsBindingSource
        Me.ReportViewer8.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer8.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer8.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseActWeightValue.rdlc"
        Me.ReportViewer8.Location = New System.Drawing.Point(126, 370)
        Me.ReportViewer8.Name = "ReportViewer8"
        Me.ReportViewer8.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer8.TabIndex = 68
        Me.ReportViewer8.Visible = False
        '
        'ReportViewer9
        '
        ReportDataSource17.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource17.Value = Me.AgencyInfoBindingSource
        ReportDataSource18.Name = "WELDEFENDataSet_USEMain"
        ReportDataSource18.Value = Me.USEMainBindingSource
        Me.ReportViewer9.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer9.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer9.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseByAgency.rdlc"
        Me.ReportViewer9.Location = New System.Drawing.Point(222, 370)
        Me.ReportViewer9.Name = "ReportViewer9"
        Me.ReportViewer9.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer9.TabIndex = 69
        Me.ReportViewer9.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblLastMonth)
        Me.GroupBox2.Controls.Add(Me.lblTngYear)
        Me.GroupBox2.Controls.Add(Me.lblTngMonth)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(348, 36)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Usage Count Summary"
        Me.GroupBox2.Visible = False
        '
        'lblLastMonth
        '
        Me.lblLastMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblLastMonth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastMonth.ForeColor = System.Drawing.Color.Black
        Me.lblLastMonth.Location = New System.Drawing.Point(117, 12)
        Me.lblLastMonth.Name = "lblLastMonth"
        Me.lblLastMonth.Size = New System.Drawing.Size(108, 20)
        Me.lblLastMonth.TabIndex = 66
        Me.lblLastMonth.Text = "Last Month- 0"
        Me.lblLastMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTngYear
        '
        Me.lblTngYear.BackColor = System.Drawing.Color.Transparent
        Me.lblTngYear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTngYear.ForeColor = System.Drawing.Color.Black
        Me.lblTngYear.Location = New System.Drawing.Point(231, 12)
        Me.lblTngYear.Name = "lblTngYear"
        Me.lblTngYear.Size = New System.Drawing.Size(108, 20)
        Me.lblTngYear.TabIndex = 65
        Me.lblTngYear.Text = "This Year- 0"
        Me.lblTngYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTngMonth
        '
        Me.lblTngMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblTngMonth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTngMonth.ForeColor = System.Drawing.Color.Black
        Me.lblTngMonth.Location = New System.Drawing.Point(8, 13)
        Me.lblTngMonth.Name = "lblTngMonth"
        Me.lblTngMonth.Size = New System.Drawing.Size(108, 20)
        Me.lblTngMonth.TabIndex = 64
        Me.lblTngMonth.Text = "This Month- 0"
        Me.lblTngMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'USEMainTableAdapter
        '
        Me.USEMainTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'UsageReportDataTableAdapter
        '
        Me.UsageReportDataTableAdapter.ClearBeforeFill = True
        '
        'UsageActsTableAdapter
        '
        Me.UsageActsTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer10
        '
        ReportDataSource19.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource19.Value = Me.AgencyInfoBindingSource
        ReportDataSource20.Name = "WELDEFENDataSet_USEMain"
        ReportDataSource20.Value = Me.USEMainBindingSource
        Me.ReportViewer10.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer10.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer10.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUseComp.rdlc"
        Me.ReportViewer10.Location = New System.Drawing.Point(318, 372)
        Me.ReportViewer10.Name = "ReportViewer10"
        Me.ReportViewer10.Size = New System.Drawing.Size(90, 36)
        Me.ReportViewer10.TabIndex = 71
        Me.ReportViewer10.Visible = False
        '
        'Usage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(649, 437)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ControlBox = False
        Me.Controls.Add(Me.ReportViewer10)
        Me.Controls.Add(Me.ReportViewer9)
        Me.Controls.Add(Me.ReportViewer8)
        Me.Controls.Add(Me.ReportViewer7)
        Me.Controls.Add(Me.ReportViewer6)
        Me.Controls.Add(Me.ReportViewer5)
        Me.Controls.Add(Me.ReportViewer4)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.USEMainBindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.USEMainDataGridView)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Usage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = " Usage Report Listing"
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USEMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsageActsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsageReportDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USEMainBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.USEMainBindingNavigator.ResumeLayout(False)
        Me.USEMainBindingNavigator.PerformLayout()
        CType(Me.USEMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
