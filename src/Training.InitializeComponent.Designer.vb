Partial Class Training
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Training))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.TrainingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTngReport = New WELDEFEN.DsTngReport()
        Me.USEMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbWrapOff = New System.Windows.Forms.RadioButton()
        Me.rbWrapOn = New System.Windows.Forms.RadioButton()
        Me.TrainingDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TNGDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGAgyNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGTotalTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGHandlerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGK9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGSummaryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNGIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNG_IsNew = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TNG_Stamp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ListingOfTrainingRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuplicateThisRecordToMultipleHanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TrainingBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnNewTng = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPreview = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mnuTngRelated = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngTimeSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngTimeGrph = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrainingOverallSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrainingCompensationSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngActRelated = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngActSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngActTotGraph = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngActSummGrph = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTngPerform = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TngMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ChangeFilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllAllThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllSelectedMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllSelectedYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByHandlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHandlerAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHandlerThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHandlerSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHandlerSelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByK9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9All = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9ThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9SelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuK9SelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTypeSelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByTodaysDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mMnuByEnteredDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubEnteredDateSelHandler = New System.Windows.Forms.ToolStripMenuItem()
        Me.subShowAllEnteredDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboSecondList = New System.Windows.Forms.ToolStripComboBox()
        Me.CboSelList = New System.Windows.Forms.ToolStripComboBox()
        Me.btnSynchHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportNewRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectBlankRecordsForDeletionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrainingActMaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportNewRecordsToOracleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboThirdlist = New System.Windows.Forms.ToolStripComboBox()
        Me.TrainingTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.trainingTableAdapter()
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer7 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer8 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.lblTngMonth = New System.Windows.Forms.Label()
        Me.lblTngYear = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblLastMonth = New System.Windows.Forms.Label()
        Me.DataTable1TableAdapter = New WELDEFEN.DsTngReportTableAdapters.DataTable1TableAdapter()
        Me.ReportViewer9 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.USEMainTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.USEMainTableAdapter()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USEMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrainingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.TrainingBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrainingBindingNavigator.SuspendLayout()
        Me.TngMenuStrip.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TrainingBindingSource
        '
        Me.TrainingBindingSource.DataMember = "training"
        Me.TrainingBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AgencyInfoBindingSource
        '
        Me.AgencyInfoBindingSource.DataMember = "AgencyInfo"
        Me.AgencyInfoBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DsTngReport
        '
        'DsTngReport
        '
        Me.DsTngReport.DataSetName = "DsTngReport"
        Me.DsTngReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'USEMainBindingSource
        '
        Me.USEMainBindingSource.DataMember = "USEMain"
        Me.USEMainBindingSource.DataSource = Me.WELDEFENDataSet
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(14, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 14)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Listing of Training Records"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbWrapOff)
        Me.GroupBox1.Controls.Add(Me.rbWrapOn)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(467, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 36)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Narrative details"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Select whether the entire narrative is displayed or condensed.")
        '
        'rbWrapOff
        '
        Me.rbWrapOff.AutoSize = True
        Me.rbWrapOff.BackColor = System.Drawing.Color.Transparent
        Me.rbWrapOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbWrapOff.ForeColor = System.Drawing.Color.Black
        Me.rbWrapOff.Location = New System.Drawing.Point(105, 14)
        Me.rbWrapOff.Name = "rbWrapOff"
        Me.rbWrapOff.Size = New System.Drawing.Size(72, 18)
        Me.rbWrapOff.TabIndex = 1
        Me.rbWrapOff.Text = "No details"
        Me.rbWrapOff.UseVisualStyleBackColor = False
        '
        'rbWrapOn
        '
        Me.rbWrapOn.AutoSize = True
        Me.rbWrapOn.BackColor = System.Drawing.Color.Transparent
        Me.rbWrapOn.Checked = True
        Me.rbWrapOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbWrapOn.ForeColor = System.Drawing.Color.Black
        Me.rbWrapOn.Location = New System.Drawing.Point(10, 14)
        Me.rbWrapOn.Name = "rbWrapOn"
        Me.rbWrapOn.Size = New System.Drawing.Size(89, 18)
        Me.rbWrapOn.TabIndex = 0
        Me.rbWrapOn.TabStop = True
        Me.rbWrapOn.Text = "Show Details"
        Me.rbWrapOn.UseVisualStyleBackColor = False
        '
        'TrainingDataGridView
        '
        Me.TrainingDataGridView.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TrainingDataGridView.AutoGenerateColumns = False
        Me.TrainingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.TNGDateDataGridViewTextBoxColumn, Me.TNGAgyNumberDataGridViewTextBoxColumn, Me.TNGTypeDataGridViewTextBoxColumn, Me.TNGStartDataGridViewTextBoxColumn, Me.TNGTotalTimeDataGridViewTextBoxColumn, Me.TNGHandlerDataGridViewTextBoxColumn, Me.TNGK9DataGridViewTextBoxColumn, Me.TNGLocationDataGridViewTextBoxColumn, Me.TNGSummaryDataGridViewTextBoxColumn, Me.TNGIDDataGridViewTextBoxColumn, Me.TNG_IsNew, Me.TNG_Stamp})
        Me.TrainingDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TrainingDataGridView.DataSource = Me.TrainingBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TrainingDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.TrainingDataGridView.Location = New System.Drawing.Point(0, 123)
        Me.TrainingDataGridView.Name = "TrainingDataGridView"
        Me.TrainingDataGridView.RowTemplate.Height = 24
        Me.TrainingDataGridView.Size = New System.Drawing.Size(661, 282)
        Me.TrainingDataGridView.TabIndex = 0
        '
        'Column1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.NullValue = resources.GetObject("DataGridViewCellStyle1.NullValue")
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column1.FillWeight = 20.0!
        Me.Column1.HeaderText = "Go"
        Me.Column1.Image = My.Resources.NavForward
        Me.Column1.MinimumWidth = 30
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.ToolTipText = "View this Training Record."
        '
        'TNGDateDataGridViewTextBoxColumn
        '
        Me.TNGDateDataGridViewTextBoxColumn.DataPropertyName = "TNG_Date"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.TNGDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TNGDateDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.TNGDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.TNGDateDataGridViewTextBoxColumn.MinimumWidth = 70
        Me.TNGDateDataGridViewTextBoxColumn.Name = "TNGDateDataGridViewTextBoxColumn"
        Me.TNGDateDataGridViewTextBoxColumn.ToolTipText = "Training date."
        '
        'TNGAgyNumberDataGridViewTextBoxColumn
        '
        Me.TNGAgyNumberDataGridViewTextBoxColumn.DataPropertyName = "TNG_AgyNumber"
        Me.TNGAgyNumberDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.TNGAgyNumberDataGridViewTextBoxColumn.HeaderText = "Id #"
        Me.TNGAgyNumberDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.TNGAgyNumberDataGridViewTextBoxColumn.Name = "TNGAgyNumberDataGridViewTextBoxColumn"
        Me.TNGAgyNumberDataGridViewTextBoxColumn.ToolTipText = "Training Identification #"
        '
        'TNGTypeDataGridViewTextBoxColumn
        '
        Me.TNGTypeDataGridViewTextBoxColumn.DataPropertyName = "TNG_Type"
        Me.TNGTypeDataGridViewTextBoxColumn.FillWeight = 65.0!
        Me.TNGTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TNGTypeDataGridViewTextBoxColumn.Name = "TNGTypeDataGridViewTextBoxColumn"
        Me.TNGTypeDataGridViewTextBoxColumn.ToolTipText = "Training type."
        '
        'TNGStartDataGridViewTextBoxColumn
        '
        Me.TNGStartDataGridViewTextBoxColumn.DataPropertyName = "TNG_Start"
        DataGridViewCellStyle3.Format = "t"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.TNGStartDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TNGStartDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.TNGStartDataGridViewTextBoxColumn.HeaderText = "Start"
        Me.TNGStartDataGridViewTextBoxColumn.Name = "TNGStartDataGridViewTextBoxColumn"
        Me.TNGStartDataGridViewTextBoxColumn.ToolTipText = "Training start time."
        '
        'TNGTotalTimeDataGridViewTextBoxColumn
        '
        Me.TNGTotalTimeDataGridViewTextBoxColumn.DataPropertyName = "TNG_TotalTime"
        Me.TNGTotalTimeDataGridViewTextBoxColumn.FillWeight = 35.0!
        Me.TNGTotalTimeDataGridViewTextBoxColumn.HeaderText = "Time"
        Me.TNGTotalTimeDataGridViewTextBoxColumn.Name = "TNGTotalTimeDataGridViewTextBoxColumn"
        Me.TNGTotalTimeDataGridViewTextBoxColumn.ToolTipText = "Total training time."
        '
        'TNGHandlerDataGridViewTextBoxColumn
        '
        Me.TNGHandlerDataGridViewTextBoxColumn.DataPropertyName = "TNG_Handler"
        Me.TNGHandlerDataGridViewTextBoxColumn.FillWeight = 75.0!
        Me.TNGHandlerDataGridViewTextBoxColumn.HeaderText = "Handler"
        Me.TNGHandlerDataGridViewTextBoxColumn.MinimumWidth = 70
        Me.TNGHandlerDataGridViewTextBoxColumn.Name = "TNGHandlerDataGridViewTextBoxColumn"
        Me.TNGHandlerDataGridViewTextBoxColumn.ToolTipText = "Handler or trainer actually working with the K-9."
        '
        'TNGK9DataGridViewTextBoxColumn
        '
        Me.TNGK9DataGridViewTextBoxColumn.DataPropertyName = "TNG_K9"
        Me.TNGK9DataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.TNGK9DataGridViewTextBoxColumn.HeaderText = "K-9"
        Me.TNGK9DataGridViewTextBoxColumn.MinimumWidth = 65
        Me.TNGK9DataGridViewTextBoxColumn.Name = "TNGK9DataGridViewTextBoxColumn"
        Me.TNGK9DataGridViewTextBoxColumn.ToolTipText = "K-9"
        '
        'TNGLocationDataGridViewTextBoxColumn
        '
        Me.TNGLocationDataGridViewTextBoxColumn.DataPropertyName = "TNG_Location"
        Me.TNGLocationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.TNGLocationDataGridViewTextBoxColumn.Name = "TNGLocationDataGridViewTextBoxColumn"
        Me.TNGLocationDataGridViewTextBoxColumn.ToolTipText = "Primary location of the training session."
        '
        'TNGSummaryDataGridViewTextBoxColumn
        '
        Me.TNGSummaryDataGridViewTextBoxColumn.DataPropertyName = "TNG_Summary"
        Me.TNGSummaryDataGridViewTextBoxColumn.HeaderText = "Summary"
        Me.TNGSummaryDataGridViewTextBoxColumn.Name = "TNGSummaryDataGridViewTextBoxColumn"
        Me.TNGSummaryDataGridViewTextBoxColumn.ToolTipText = "Brief description of the training session."
        '
        'TNGIDDataGridViewTextBoxColumn
        '
        Me.TNGIDDataGridViewTextBoxColumn.DataPropertyName = "TNG_ID"
        Me.TNGIDDataGridViewTextBoxColumn.HeaderText = "TNG_ID"
        Me.TNGIDDataGridViewTextBoxColumn.Name = "TNGIDDataGridViewTextBoxColumn"
        Me.TNGIDDataGridViewTextBoxColumn.Visible = False
        '
        'TNG_IsNew
        '
        Me.TNG_IsNew.DataPropertyName = "TNG_IsNew"
        Me.TNG_IsNew.HeaderText = "Exists"
        Me.TNG_IsNew.Name = "TNG_IsNew"
        Me.TNG_IsNew.Visible = False
        '
        'TNG_Stamp
        '
        Me.TNG_Stamp.DataPropertyName = "TNG_Stamp"
        Me.TNG_Stamp.HeaderText = "Stamp"
        Me.TNG_Stamp.Name = "TNG_Stamp"
        Me.TNG_Stamp.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListingOfTrainingRecordsToolStripMenuItem, Me.DuplicateThisRecordToMultipleHanToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(261, 48)
        '
        'ListingOfTrainingRecordsToolStripMenuItem
        '
        Me.ListingOfTrainingRecordsToolStripMenuItem.Name = "ListingOfTrainingRecordsToolStripMenuItem"
        Me.ListingOfTrainingRecordsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ListingOfTrainingRecordsToolStripMenuItem.Text = "Delete selected record"
        '
        'DuplicateThisRecordToMultipleHanToolStripMenuItem
        '
        Me.DuplicateThisRecordToMultipleHanToolStripMenuItem.Name = "DuplicateThisRecordToMultipleHanToolStripMenuItem"
        Me.DuplicateThisRecordToMultipleHanToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.DuplicateThisRecordToMultipleHanToolStripMenuItem.Text = "Copy this record to multiple handlers"
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "WELDEFENDataSet_training"
        ReportDataSource1.Value = Me.TrainingBindingSource
        ReportDataSource2.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource2.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngList.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 249)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(162, 35)
        Me.ReportViewer1.TabIndex = 1
        Me.ReportViewer1.Visible = False
        '
        'TrainingBindingNavigator
        '
        Me.TrainingBindingNavigator.AddNewItem = Nothing
        Me.TrainingBindingNavigator.BindingSource = Me.TrainingBindingSource
        Me.TrainingBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TrainingBindingNavigator.DeleteItem = Nothing
        Me.TrainingBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNewTng, Me.ToolStripSeparator1, Me.btnDelete, Me.BindingNavigatorSeparator, Me.btnPreview, Me.btnExit, Me.ToolStripSeparator2, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem})
        Me.TrainingBindingNavigator.Location = New System.Drawing.Point(0, 26)
        Me.TrainingBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TrainingBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TrainingBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TrainingBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TrainingBindingNavigator.Name = "TrainingBindingNavigator"
        Me.TrainingBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TrainingBindingNavigator.Size = New System.Drawing.Size(661, 25)
        Me.TrainingBindingNavigator.TabIndex = 1
        Me.TrainingBindingNavigator.Text = "BindingNavigator1"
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
        'btnNewTng
        '
        Me.btnNewTng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewTng.ForeColor = System.Drawing.Color.Blue
        Me.btnNewTng.Image = CType(resources.GetObject("btnNewTng.Image"), System.Drawing.Image)
        Me.btnNewTng.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewTng.Name = "btnNewTng"
        Me.btnNewTng.Size = New System.Drawing.Size(143, 22)
        Me.btnNewTng.Text = "&New Training Record"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Blue
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(63, 22)
        Me.btnDelete.Text = "Delete"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnPreview
        '
        Me.btnPreview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTngRelated, Me.mnuTngActRelated})
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Blue
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(102, 22)
        Me.btnPreview.Text = "View Report"
        '
        'mnuTngRelated
        '
        Me.mnuTngRelated.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTngSummary, Me.mnuTngTimeSummary, Me.mnuTngTimeGrph, Me.TrainingOverallSummaryToolStripMenuItem, Me.TrainingCompensationSummaryToolStripMenuItem})
        Me.mnuTngRelated.Name = "mnuTngRelated"
        Me.mnuTngRelated.Size = New System.Drawing.Size(268, 22)
        Me.mnuTngRelated.Text = "Training Related Reports..."
        '
        'mnuTngSummary
        '
        Me.mnuTngSummary.Name = "mnuTngSummary"
        Me.mnuTngSummary.Size = New System.Drawing.Size(269, 22)
        Me.mnuTngSummary.Text = "Training Summary Report"
        '
        'mnuTngTimeSummary
        '
        Me.mnuTngTimeSummary.Name = "mnuTngTimeSummary"
        Me.mnuTngTimeSummary.Size = New System.Drawing.Size(269, 22)
        Me.mnuTngTimeSummary.Text = "Training Time Summary Report"
        '
        'mnuTngTimeGrph
        '
        Me.mnuTngTimeGrph.Image = My.Resources.GRAPH07
        Me.mnuTngTimeGrph.Name = "mnuTngTimeGrph"
        Me.mnuTngTimeGrph.Size = New System.Drawing.Size(269, 22)
        Me.mnuTngTimeGrph.Text = "Training Time Graph"
        '
        'TrainingOverallSummaryToolStripMenuItem
        '
        Me.TrainingOverallSummaryToolStripMenuItem.Name = "TrainingOverallSummaryToolStripMenuItem"
        Me.TrainingOverallSummaryToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.TrainingOverallSummaryToolStripMenuItem.Text = "Training Overall Summary"
        '
        'TrainingCompensationSummaryToolStripMenuItem
        '
        Me.TrainingCompensationSummaryToolStripMenuItem.Name = "TrainingCompensationSummaryToolStripMenuItem"
        Me.TrainingCompensationSummaryToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.TrainingCompensationSummaryToolStripMenuItem.Text = "Training Compensation Summary"
        '
        'mnuTngActRelated
        '
        Me.mnuTngActRelated.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTngActSummary, Me.mnuTngActTotGraph, Me.mnuTngActSummGrph, Me.mnuTngPerform})
        Me.mnuTngActRelated.Name = "mnuTngActRelated"
        Me.mnuTngActRelated.Size = New System.Drawing.Size(268, 22)
        Me.mnuTngActRelated.Text = "Training Activity Related Reports..."
        '
        'mnuTngActSummary
        '
        Me.mnuTngActSummary.Name = "mnuTngActSummary"
        Me.mnuTngActSummary.Size = New System.Drawing.Size(261, 22)
        Me.mnuTngActSummary.Text = "Training Act Summary"
        '
        'mnuTngActTotGraph
        '
        Me.mnuTngActTotGraph.Image = My.Resources.GRAPH07
        Me.mnuTngActTotGraph.Name = "mnuTngActTotGraph"
        Me.mnuTngActTotGraph.Size = New System.Drawing.Size(261, 22)
        Me.mnuTngActTotGraph.Text = "Training Act Totals Graph"
        '
        'mnuTngActSummGrph
        '
        Me.mnuTngActSummGrph.Image = My.Resources.GRAPH07
        Me.mnuTngActSummGrph.Name = "mnuTngActSummGrph"
        Me.mnuTngActSummGrph.Size = New System.Drawing.Size(261, 22)
        Me.mnuTngActSummGrph.Text = "Training Act Summary Graph"
        '
        'mnuTngPerform
        '
        Me.mnuTngPerform.Name = "mnuTngPerform"
        Me.mnuTngPerform.Size = New System.Drawing.Size(261, 22)
        Me.mnuTngPerform.Text = "Training Act Performance Report"
        '
        'btnExit
        '
        Me.btnExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Image = My.Resources.Close
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 22)
        Me.btnExit.Text = "Clos&e"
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
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.Blue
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
        'TngMenuStrip
        '
        Me.TngMenuStrip.AllowMerge = False
        Me.TngMenuStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeFilterToolStripMenuItem, Me.cboSecondList, Me.CboSelList, Me.btnSynchHome, Me.cboThirdlist})
        Me.TngMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.TngMenuStrip.Name = "TngMenuStrip"
        Me.TngMenuStrip.Size = New System.Drawing.Size(661, 26)
        Me.TngMenuStrip.TabIndex = 56
        Me.TngMenuStrip.Text = "MenuStrip1"
        '
        'ChangeFilterToolStripMenuItem
        '
        Me.ChangeFilterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowAllToolStripMenuItem, Me.ByHandlerToolStripMenuItem, Me.ByK9ToolStripMenuItem, Me.ByToolStripMenuItem, Me.ByTodaysDateToolStripMenuItem, Me.mMnuByEnteredDate})
        Me.ChangeFilterToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeFilterToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ChangeFilterToolStripMenuItem.Image = My.Resources.FindHS
        Me.ChangeFilterToolStripMenuItem.Name = "ChangeFilterToolStripMenuItem"
        Me.ChangeFilterToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.ChangeFilterToolStripMenuItem.Text = "&Show Me..."
        '
        'ShowAllToolStripMenuItem
        '
        Me.ShowAllToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAllShowAll, Me.mnuAllAllThisMonth, Me.mnuAllSelectedMonth, Me.mnuAllSelectedYear})
        Me.ShowAllToolStripMenuItem.Name = "ShowAllToolStripMenuItem"
        Me.ShowAllToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ShowAllToolStripMenuItem.Text = "Show All..."
        '
        'mnuAllShowAll
        '
        Me.mnuAllShowAll.Name = "mnuAllShowAll"
        Me.mnuAllShowAll.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllShowAll.Text = "Show All Records"
        '
        'mnuAllAllThisMonth
        '
        Me.mnuAllAllThisMonth.Name = "mnuAllAllThisMonth"
        Me.mnuAllAllThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllAllThisMonth.Text = "This Month"
        '
        'mnuAllSelectedMonth
        '
        Me.mnuAllSelectedMonth.Name = "mnuAllSelectedMonth"
        Me.mnuAllSelectedMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllSelectedMonth.Text = "All Selected Month"
        '
        'mnuAllSelectedYear
        '
        Me.mnuAllSelectedYear.Name = "mnuAllSelectedYear"
        Me.mnuAllSelectedYear.Size = New System.Drawing.Size(183, 22)
        Me.mnuAllSelectedYear.Text = "All Selected Year"
        '
        'ByHandlerToolStripMenuItem
        '
        Me.ByHandlerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHandlerAll, Me.mnuHandlerThisMonth, Me.mnuHandlerSelMonth, Me.mnuHandlerSelYear})
        Me.ByHandlerToolStripMenuItem.Name = "ByHandlerToolStripMenuItem"
        Me.ByHandlerToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ByHandlerToolStripMenuItem.Text = "By Handler..."
        '
        'mnuHandlerAll
        '
        Me.mnuHandlerAll.Name = "mnuHandlerAll"
        Me.mnuHandlerAll.Size = New System.Drawing.Size(183, 22)
        Me.mnuHandlerAll.Text = "Show All Records"
        '
        'mnuHandlerThisMonth
        '
        Me.mnuHandlerThisMonth.Name = "mnuHandlerThisMonth"
        Me.mnuHandlerThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuHandlerThisMonth.Text = "This Month"
        '
        'mnuHandlerSelMonth
        '
        Me.mnuHandlerSelMonth.Name = "mnuHandlerSelMonth"
        Me.mnuHandlerSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuHandlerSelMonth.Text = "By Selected Month"
        '
        'mnuHandlerSelYear
        '
        Me.mnuHandlerSelYear.Name = "mnuHandlerSelYear"
        Me.mnuHandlerSelYear.Size = New System.Drawing.Size(183, 22)
        Me.mnuHandlerSelYear.Text = "By Selected Year"
        '
        'ByK9ToolStripMenuItem
        '
        Me.ByK9ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuK9All, Me.mnuK9ThisMonth, Me.mnuK9SelMonth, Me.mnuK9SelYear})
        Me.ByK9ToolStripMenuItem.Name = "ByK9ToolStripMenuItem"
        Me.ByK9ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ByK9ToolStripMenuItem.Text = "By K-9..."
        '
        'mnuK9All
        '
        Me.mnuK9All.Name = "mnuK9All"
        Me.mnuK9All.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9All.Text = "Show All Records"
        '
        'mnuK9ThisMonth
        '
        Me.mnuK9ThisMonth.Name = "mnuK9ThisMonth"
        Me.mnuK9ThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9ThisMonth.Text = "This Month"
        '
        'mnuK9SelMonth
        '
        Me.mnuK9SelMonth.Name = "mnuK9SelMonth"
        Me.mnuK9SelMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9SelMonth.Text = "By Selected Month"
        '
        'mnuK9SelYear
        '
        Me.mnuK9SelYear.Name = "mnuK9SelYear"
        Me.mnuK9SelYear.Size = New System.Drawing.Size(183, 22)
        Me.mnuK9SelYear.Text = "By Selected Year"
        '
        'ByToolStripMenuItem
        '
        Me.ByToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTypeAll, Me.mnuTypeThisMonth, Me.mnuTypeSelMonth, Me.mnuTypeSelYear})
        Me.ByToolStripMenuItem.Name = "ByToolStripMenuItem"
        Me.ByToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ByToolStripMenuItem.Text = "By Type..."
        '
        'mnuTypeAll
        '
        Me.mnuTypeAll.Name = "mnuTypeAll"
        Me.mnuTypeAll.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeAll.Text = "Show All Records"
        '
        'mnuTypeThisMonth
        '
        Me.mnuTypeThisMonth.Name = "mnuTypeThisMonth"
        Me.mnuTypeThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeThisMonth.Text = "This Month"
        '
        'mnuTypeSelMonth
        '
        Me.mnuTypeSelMonth.Name = "mnuTypeSelMonth"
        Me.mnuTypeSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeSelMonth.Text = "By Selected Month"
        '
        'mnuTypeSelYear
        '
        Me.mnuTypeSelYear.Name = "mnuTypeSelYear"
        Me.mnuTypeSelYear.Size = New System.Drawing.Size(183, 22)
        Me.mnuTypeSelYear.Text = "By Selected Year"
        '
        'ByTodaysDateToolStripMenuItem
        '
        Me.ByTodaysDateToolStripMenuItem.Name = "ByTodaysDateToolStripMenuItem"
        Me.ByTodaysDateToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ByTodaysDateToolStripMenuItem.Text = "By Today's Date"
        '
        'mMnuByEnteredDate
        '
        Me.mMnuByEnteredDate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SubEnteredDateSelHandler, Me.subShowAllEnteredDate})
        Me.mMnuByEnteredDate.Name = "mMnuByEnteredDate"
        Me.mMnuByEnteredDate.Size = New System.Drawing.Size(180, 22)
        Me.mMnuByEnteredDate.Text = "By Entered Date..."
        '
        'SubEnteredDateSelHandler
        '
        Me.SubEnteredDateSelHandler.Name = "SubEnteredDateSelHandler"
        Me.SubEnteredDateSelHandler.Size = New System.Drawing.Size(194, 22)
        Me.SubEnteredDateSelHandler.Text = "By Selected Handler"
        '
        'subShowAllEnteredDate
        '
        Me.subShowAllEnteredDate.Name = "subShowAllEnteredDate"
        Me.subShowAllEnteredDate.Size = New System.Drawing.Size(194, 22)
        Me.subShowAllEnteredDate.Text = "Show All Records"
        '
        'cboSecondList
        '
        Me.cboSecondList.DropDownWidth = 155
        Me.cboSecondList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSecondList.ForeColor = System.Drawing.Color.Blue
        Me.cboSecondList.MaxDropDownItems = 20
        Me.cboSecondList.Name = "cboSecondList"
        Me.cboSecondList.Size = New System.Drawing.Size(121, 22)
        Me.cboSecondList.Visible = False
        '
        'CboSelList
        '
        Me.CboSelList.DropDownWidth = 155
        Me.CboSelList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboSelList.ForeColor = System.Drawing.Color.Blue
        Me.CboSelList.MaxDropDownItems = 20
        Me.CboSelList.Name = "CboSelList"
        Me.CboSelList.Size = New System.Drawing.Size(121, 22)
        '
        'btnSynchHome
        '
        Me.btnSynchHome.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSynchHome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportNewRecordsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.SelectBlankRecordsForDeletionToolStripMenuItem, Me.TrainingActMaintenanceToolStripMenuItem, Me.ExportNewRecordsToOracleToolStripMenuItem, Me.ExportAndOverwriteAllToOracleToolStripMenuItem})
        Me.btnSynchHome.ForeColor = System.Drawing.Color.Blue
        Me.btnSynchHome.Name = "btnSynchHome"
        Me.btnSynchHome.Size = New System.Drawing.Size(132, 22)
        Me.btnSynchHome.Text = "Record Maintenance"
        Me.btnSynchHome.ToolTipText = "View Training Record maintenance options."
        '
        'ExportNewRecordsToolStripMenuItem
        '
        Me.ExportNewRecordsToolStripMenuItem.Name = "ExportNewRecordsToolStripMenuItem"
        Me.ExportNewRecordsToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ExportNewRecordsToolStripMenuItem.Text = "Export New Records"
        Me.ExportNewRecordsToolStripMenuItem.ToolTipText = resources.GetString("ExportNewRecordsToolStripMenuItem.ToolTipText")
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ExportToolStripMenuItem.Text = "Export and Overwite All"
        Me.ExportToolStripMenuItem.ToolTipText = resources.GetString("ExportToolStripMenuItem.ToolTipText")
        '
        'SelectBlankRecordsForDeletionToolStripMenuItem
        '
        Me.SelectBlankRecordsForDeletionToolStripMenuItem.Name = "SelectBlankRecordsForDeletionToolStripMenuItem"
        Me.SelectBlankRecordsForDeletionToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.SelectBlankRecordsForDeletionToolStripMenuItem.Text = "Select Blank Records For Deletion"
        '
        'TrainingActMaintenanceToolStripMenuItem
        '
        Me.TrainingActMaintenanceToolStripMenuItem.Name = "TrainingActMaintenanceToolStripMenuItem"
        Me.TrainingActMaintenanceToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.TrainingActMaintenanceToolStripMenuItem.Text = "Training Act Maintenance"
        '
        'ExportNewRecordsToOracleToolStripMenuItem
        '
        Me.ExportNewRecordsToOracleToolStripMenuItem.Name = "ExportNewRecordsToOracleToolStripMenuItem"
        Me.ExportNewRecordsToOracleToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ExportNewRecordsToOracleToolStripMenuItem.Text = "Export New Records To Oracle"
        Me.ExportNewRecordsToOracleToolStripMenuItem.Visible = False
        '
        'ExportAndOverwriteAllToOracleToolStripMenuItem
        '
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Name = "ExportAndOverwriteAllToOracleToolStripMenuItem"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Text = "Export Selected Records to Oracle"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = False
        '
        'cboThirdlist
        '
        Me.cboThirdlist.DropDownWidth = 155
        Me.cboThirdlist.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboThirdlist.ForeColor = System.Drawing.Color.Blue
        Me.cboThirdlist.MaxDropDownItems = 20
        Me.cboThirdlist.Name = "cboThirdlist"
        Me.cboThirdlist.Size = New System.Drawing.Size(121, 22)
        Me.cboThirdlist.Visible = False
        '
        'TrainingTableAdapter
        '
        Me.TrainingTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        ReportDataSource3.Name = "WELDEFENDataSet_training"
        ReportDataSource3.Value = Me.TrainingBindingSource
        ReportDataSource4.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource4.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngSummary2.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(12, 290)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(69, 36)
        Me.ReportViewer2.TabIndex = 57
        Me.ReportViewer2.Visible = False
        '
        'ReportViewer3
        '
        ReportDataSource5.Name = "WELDEFENDataSet_training"
        ReportDataSource5.Value = Me.TrainingBindingSource
        ReportDataSource6.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource6.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngTimeGraph.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(87, 290)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(69, 36)
        Me.ReportViewer3.TabIndex = 58
        Me.ReportViewer3.Visible = False
        '
        'ReportViewer4
        '
        ReportDataSource7.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource7.Value = Me.AgencyInfoBindingSource
        ReportDataSource8.Name = "DsTngReport_DataTable1"
        ReportDataSource8.Value = Me.DataTable1BindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngActGraph.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(162, 290)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(69, 36)
        Me.ReportViewer4.TabIndex = 59
        Me.ReportViewer4.Visible = False
        '
        'ReportViewer5
        '
        ReportDataSource9.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource9.Value = Me.AgencyInfoBindingSource
        ReportDataSource10.Name = "DsTngReport_DataTable1"
        ReportDataSource10.Value = Me.DataTable1BindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngActMonthHandle.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(237, 290)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(69, 36)
        Me.ReportViewer5.TabIndex = 60
        Me.ReportViewer5.Visible = False
        '
        'ReportViewer6
        '
        ReportDataSource11.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource11.Value = Me.AgencyInfoBindingSource
        ReportDataSource12.Name = "DsTngReport_DataTable1"
        ReportDataSource12.Value = Me.DataTable1BindingSource
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngActGraphTotals.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(312, 290)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(69, 36)
        Me.ReportViewer6.TabIndex = 61
        Me.ReportViewer6.Visible = False
        '
        'ReportViewer7
        '
        ReportDataSource13.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource13.Value = Me.AgencyInfoBindingSource
        ReportDataSource14.Name = "DsTngReport_DataTable1"
        ReportDataSource14.Value = Me.DataTable1BindingSource
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer7.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngActAlertEval.rdlc"
        Me.ReportViewer7.Location = New System.Drawing.Point(387, 290)
        Me.ReportViewer7.Name = "ReportViewer7"
        Me.ReportViewer7.Size = New System.Drawing.Size(69, 36)
        Me.ReportViewer7.TabIndex = 62
        Me.ReportViewer7.Visible = False
        '
        'ReportViewer8
        '
        ReportDataSource15.Name = "WELDEFENDataSet_training"
        ReportDataSource15.Value = Me.TrainingBindingSource
        ReportDataSource16.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource16.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer8.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer8.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer8.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTngSummary3.rdlc"
        Me.ReportViewer8.Location = New System.Drawing.Point(462, 290)
        Me.ReportViewer8.Name = "ReportViewer8"
        Me.ReportViewer8.Size = New System.Drawing.Size(69, 36)
        Me.ReportViewer8.TabIndex = 63
        Me.ReportViewer8.Visible = False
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
        'lblTngYear
        '
        Me.lblTngYear.BackColor = System.Drawing.Color.Transparent
        Me.lblTngYear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTngYear.ForeColor = System.Drawing.Color.Black
        Me.lblTngYear.Location = New System.Drawing.Point(255, 12)
        Me.lblTngYear.Name = "lblTngYear"
        Me.lblTngYear.Size = New System.Drawing.Size(123, 20)
        Me.lblTngYear.TabIndex = 65
        Me.lblTngYear.Text = "This Year- 0"
        Me.lblTngYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblLastMonth)
        Me.GroupBox2.Controls.Add(Me.lblTngYear)
        Me.GroupBox2.Controls.Add(Me.lblTngMonth)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(17, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(386, 32)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Training Hours Summary"
        Me.GroupBox2.Visible = False
        '
        'lblLastMonth
        '
        Me.lblLastMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblLastMonth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastMonth.ForeColor = System.Drawing.Color.Black
        Me.lblLastMonth.Location = New System.Drawing.Point(117, 12)
        Me.lblLastMonth.Name = "lblLastMonth"
        Me.lblLastMonth.Size = New System.Drawing.Size(132, 20)
        Me.lblLastMonth.TabIndex = 66
        Me.lblLastMonth.Text = "Last Month- 0"
        Me.lblLastMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'ReportViewer9
        '
        ReportDataSource17.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource17.Value = Me.AgencyInfoBindingSource
        ReportDataSource18.Name = "WELDEFENDataSet_USEMain"
        ReportDataSource18.Value = Me.USEMainBindingSource
        ReportDataSource19.Name = "WELDEFENDataSet_training"
        ReportDataSource19.Value = Me.TrainingBindingSource
        Me.ReportViewer9.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer9.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer9.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer9.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptCompensation.rdlc"
        Me.ReportViewer9.Location = New System.Drawing.Point(537, 290)
        Me.ReportViewer9.Name = "ReportViewer9"
        Me.ReportViewer9.Size = New System.Drawing.Size(88, 36)
        Me.ReportViewer9.TabIndex = 67
        Me.ReportViewer9.Visible = False
        '
        'USEMainTableAdapter
        '
        Me.USEMainTableAdapter.ClearBeforeFill = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(533, 102)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(111, 14)
        Me.LinkLabel1.TabIndex = 68
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Copy selected record"
        '
        'Training
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(661, 407)
        Me.ControlBox = False
        Me.Controls.Add(Me.ReportViewer9)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ReportViewer8)
        Me.Controls.Add(Me.ReportViewer7)
        Me.Controls.Add(Me.ReportViewer6)
        Me.Controls.Add(Me.ReportViewer5)
        Me.Controls.Add(Me.ReportViewer4)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.TrainingBindingNavigator)
        Me.Controls.Add(Me.TrainingDataGridView)
        Me.Controls.Add(Me.TngMenuStrip)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.TngMenuStrip
        Me.Name = "Training"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Training Record Selection"
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USEMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrainingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.TrainingBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrainingBindingNavigator.ResumeLayout(False)
        Me.TrainingBindingNavigator.PerformLayout()
        Me.TngMenuStrip.ResumeLayout(False)
        Me.TngMenuStrip.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
