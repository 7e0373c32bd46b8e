Partial Class UseForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UseForm))
        Dim AgyNumLabel As System.Windows.Forms.Label
        Dim USE_K9Label As System.Windows.Forms.Label
        Dim USE_HandlerLabel As System.Windows.Forms.Label
        Dim USE_ReqForLabel As System.Windows.Forms.Label
        Dim USE_ReqOfficerLabel As System.Windows.Forms.Label
        Dim USE_ReqAgyLabel As System.Windows.Forms.Label
        Dim USE_LocCityLabel As System.Windows.Forms.Label
        Dim USE_ReqMethodLabel As System.Windows.Forms.Label
        Dim USE_DistrictLabel1 As System.Windows.Forms.Label
        Dim USE_LocAddressLabel As System.Windows.Forms.Label
        Dim USE_TypeLabel As System.Windows.Forms.Label
        Dim USE_ArrestsLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim USE_WarrantByk9Label As System.Windows.Forms.Label
        Dim USE_WarrantNumLabel As System.Windows.Forms.Label
        Dim USE_WarrantLabel As System.Windows.Forms.Label
        Dim USE_UOFLabel As System.Windows.Forms.Label
        Dim TNG_CompTimeLabel As System.Windows.Forms.Label
        Dim TNG_NonCompLabel As System.Windows.Forms.Label
        Dim USE_BegMilesLabel As System.Windows.Forms.Label
        Dim USE_EndMilesLabel As System.Windows.Forms.Label
        Dim USE_TotMilesLabel As System.Windows.Forms.Label
        Dim USE_Weather1Label As System.Windows.Forms.Label
        Dim USE_Weather2Label As System.Windows.Forms.Label
        Dim USE_TempLabel As System.Windows.Forms.Label
        Dim USE_WindLabel As System.Windows.Forms.Label
        Dim USE_GroundCondLabel As System.Windows.Forms.Label
        Dim USE_TotTimeLabel As System.Windows.Forms.Label
        Dim USE_DateLabel As System.Windows.Forms.Label
        Dim USE_DepartTimeLabel As System.Windows.Forms.Label
        Dim USE_ArriveTimeLabel As System.Windows.Forms.Label
        Dim USE_ClearTimeLabel As System.Windows.Forms.Label
        Me.UsageReportDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTngReport = New WELDEFEN.DsTngReport
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.BbtnOk = New System.Windows.Forms.Button
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.lnkUpdate = New System.Windows.Forms.LinkLabel
        Me.btnUseDate = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.USE_TotTimeTextBox = New System.Windows.Forms.TextBox
        Me.USEMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCtimeCal = New System.Windows.Forms.Button
        Me.btnAtimeCal = New System.Windows.Forms.Button
        Me.btnUdateCal = New System.Windows.Forms.Button
        Me.USE_ArriveTimeTextBox = New System.Windows.Forms.TextBox
        Me.USE_DepartTimeTextBox = New System.Windows.Forms.TextBox
        Me.USE_DateTextBox = New System.Windows.Forms.TextBox
        Me.USE_ClearTimeTextBox = New System.Windows.Forms.TextBox
        Me.USE_K9TextBox = New System.Windows.Forms.TextBox
        Me.USE_ReqMethodTextBox = New System.Windows.Forms.TextBox
        Me.USE_DistrictTextBox = New System.Windows.Forms.TextBox
        Me.USE_HandlerTextBox = New System.Windows.Forms.TextBox
        Me.USE_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnAutoNumber = New System.Windows.Forms.Button
        Me.USE_AgyNumTextBox = New System.Windows.Forms.TextBox
        Me.USE_IDTextBox = New System.Windows.Forms.TextBox
        Me.cboReqFor = New System.Windows.Forms.ComboBox
        Me.cboReqOfficer = New System.Windows.Forms.ComboBox
        Me.cboReqAgency = New System.Windows.Forms.ComboBox
        Me.cboCity = New System.Windows.Forms.ComboBox
        Me.USE_ActPresentCheckBox = New System.Windows.Forms.CheckBox
        Me.cboUseAddress = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnAddAct = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.USE_ArrestsComboBox = New System.Windows.Forms.ComboBox
        Me.USE_UOFComboBox = New System.Windows.Forms.ComboBox
        Me.USE_WarrantComboBox = New System.Windows.Forms.ComboBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.USE_WarrantByk9CheckBox = New System.Windows.Forms.CheckBox
        Me.USE_WarrantNumTextBox = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.USE_TotMilesTextBox = New System.Windows.Forms.TextBox
        Me.USE_EndMilesTextBox = New System.Windows.Forms.TextBox
        Me.USE_BegMilesTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RbOffNonComp = New System.Windows.Forms.RadioButton
        Me.RbOffComp = New System.Windows.Forms.RadioButton
        Me.RbOnduty = New System.Windows.Forms.RadioButton
        Me.USE_CompTimeTextBox = New System.Windows.Forms.TextBox
        Me.USE_UnCompTextBox = New System.Windows.Forms.TextBox
        Me.USE_DutyStatTextBox = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.USE_WindComboBox = New System.Windows.Forms.ComboBox
        Me.USE_GroundCondTextBox = New System.Windows.Forms.TextBox
        Me.USE_Weather2TextBox = New System.Windows.Forms.TextBox
        Me.USE_Weather1TextBox = New System.Windows.Forms.TextBox
        Me.USE_TempTextBox = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.SuspectsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuspectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnUOF = New System.Windows.Forms.Button
        Me.btnDeleteSusp = New System.Windows.Forms.Button
        Me.btnSuspects = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.VehiclesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnDeleteVeh = New System.Windows.Forms.Button
        Me.btnEditVehicle = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.AlphaGradientPanel1 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha8 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha9 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel3 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha10 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha11 = New BlueActivity.Controls.ColorWithAlpha
        Me.btnClipBoard = New System.Windows.Forms.Button
        Me.btnGrammerCheck = New System.Windows.Forms.Button
        Me.btnSpellChecker = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.USE_NarrativeTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.UsageactsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuDeleteUseAct = New System.Windows.Forms.ToolStripMenuItem
        Me.ViwActivityRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsageactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label14 = New System.Windows.Forms.Label
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ColorWithAlpha4 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha5 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha7 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha6 = New BlueActivity.Controls.ColorWithAlpha
        Me.UsageBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnAddUsage = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.UsageBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteUsage = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnPictures = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReport = New System.Windows.Forms.ToolStripButton
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha3 = New BlueActivity.Controls.ColorWithAlpha
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.USEMainTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.USEMainTableAdapter
        Me.VehiclesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.vehiclesTableAdapter
        Me.SuspectsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.suspectsTableAdapter
        Me.UsageactsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.usageactsTableAdapter
        Me.UsageReportDataTableAdapter = New WELDEFEN.DsTngReportTableAdapters.UsageReportDataTableAdapter
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
        AgyNumLabel = New System.Windows.Forms.Label
        USE_K9Label = New System.Windows.Forms.Label
        USE_HandlerLabel = New System.Windows.Forms.Label
        USE_ReqForLabel = New System.Windows.Forms.Label
        USE_ReqOfficerLabel = New System.Windows.Forms.Label
        USE_ReqAgyLabel = New System.Windows.Forms.Label
        USE_LocCityLabel = New System.Windows.Forms.Label
        USE_ReqMethodLabel = New System.Windows.Forms.Label
        USE_DistrictLabel1 = New System.Windows.Forms.Label
        USE_LocAddressLabel = New System.Windows.Forms.Label
        USE_TypeLabel = New System.Windows.Forms.Label
        USE_ArrestsLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        USE_WarrantByk9Label = New System.Windows.Forms.Label
        USE_WarrantNumLabel = New System.Windows.Forms.Label
        USE_WarrantLabel = New System.Windows.Forms.Label
        USE_UOFLabel = New System.Windows.Forms.Label
        TNG_CompTimeLabel = New System.Windows.Forms.Label
        TNG_NonCompLabel = New System.Windows.Forms.Label
        USE_BegMilesLabel = New System.Windows.Forms.Label
        USE_EndMilesLabel = New System.Windows.Forms.Label
        USE_TotMilesLabel = New System.Windows.Forms.Label
        USE_Weather1Label = New System.Windows.Forms.Label
        USE_Weather2Label = New System.Windows.Forms.Label
        USE_TempLabel = New System.Windows.Forms.Label
        USE_WindLabel = New System.Windows.Forms.Label
        USE_GroundCondLabel = New System.Windows.Forms.Label
        USE_TotTimeLabel = New System.Windows.Forms.Label
        USE_DateLabel = New System.Windows.Forms.Label
        USE_DepartTimeLabel = New System.Windows.Forms.Label
        USE_ArriveTimeLabel = New System.Windows.Forms.Label
        USE_ClearTimeLabel = New System.Windows.Forms.Label
        CType(Me.UsageReportDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.USEMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.SuspectsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuspectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.VehiclesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.AlphaGradientPanel1.SuspendLayout()
        Me.AlphaGradientPanel3.SuspendLayout()
        CType(Me.UsageactsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.UsageactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsageBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsageBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AgyNumLabel
        '
        AgyNumLabel.AutoSize = True
        AgyNumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AgyNumLabel.Location = New System.Drawing.Point(16, 10)
        AgyNumLabel.Name = "USE_AgyNumLabel"
        AgyNumLabel.Size = New System.Drawing.Size(41, 14)
        AgyNumLabel.TabIndex = 75
        AgyNumLabel.Text = "Case #"
        '
        'USE_K9Label
        '
        USE_K9Label.AutoSize = True
        USE_K9Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_K9Label.Location = New System.Drawing.Point(499, 53)
        USE_K9Label.Name = "USE_K9Label"
        USE_K9Label.Size = New System.Drawing.Size(31, 14)
        USE_K9Label.TabIndex = 4
        USE_K9Label.Text = "K-9 *"
        '
        'USE_HandlerLabel
        '
        USE_HandlerLabel.AutoSize = True
        USE_HandlerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_HandlerLabel.Location = New System.Drawing.Point(266, 53)
        USE_HandlerLabel.Name = "USE_HandlerLabel"
        USE_HandlerLabel.Size = New System.Drawing.Size(51, 14)
        USE_HandlerLabel.TabIndex = 71
        USE_HandlerLabel.Text = "Handler *"
        '
        'USE_ReqForLabel
        '
        USE_ReqForLabel.AutoSize = True
        USE_ReqForLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_ReqForLabel.Location = New System.Drawing.Point(253, 163)
        USE_ReqForLabel.Name = "USE_ReqForLabel"
        USE_ReqForLabel.Size = New System.Drawing.Size(64, 14)
        USE_ReqForLabel.TabIndex = 69
        USE_ReqForLabel.Text = "Request for"
        '
        'USE_ReqOfficerLabel
        '
        USE_ReqOfficerLabel.AutoSize = True
        USE_ReqOfficerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_ReqOfficerLabel.Location = New System.Drawing.Point(483, 136)
        USE_ReqOfficerLabel.Name = "USE_ReqOfficerLabel"
        USE_ReqOfficerLabel.Size = New System.Drawing.Size(66, 14)
        USE_ReqOfficerLabel.TabIndex = 67
        USE_ReqOfficerLabel.Text = "Req. Officer"
        '
        'USE_ReqAgyLabel
        '
        USE_ReqAgyLabel.AutoSize = True
        USE_ReqAgyLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_ReqAgyLabel.Location = New System.Drawing.Point(247, 136)
        USE_ReqAgyLabel.Name = "USE_ReqAgyLabel"
        USE_ReqAgyLabel.Size = New System.Drawing.Size(70, 14)
        USE_ReqAgyLabel.TabIndex = 65
        USE_ReqAgyLabel.Text = "Req. Agency"
        '
        'USE_LocCityLabel
        '
        USE_LocCityLabel.AutoSize = True
        USE_LocCityLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_LocCityLabel.Location = New System.Drawing.Point(524, 108)
        USE_LocCityLabel.Name = "USE_LocCityLabel"
        USE_LocCityLabel.Size = New System.Drawing.Size(25, 14)
        USE_LocCityLabel.TabIndex = 63
        USE_LocCityLabel.Text = "City"
        '
        'USE_ReqMethodLabel
        '
        USE_ReqMethodLabel.AutoSize = True
        USE_ReqMethodLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_ReqMethodLabel.Location = New System.Drawing.Point(456, 80)
        USE_ReqMethodLabel.Name = "USE_ReqMethodLabel"
        USE_ReqMethodLabel.Size = New System.Drawing.Size(74, 14)
        USE_ReqMethodLabel.TabIndex = 60
        USE_ReqMethodLabel.Text = "Req. Method *"
        '
        'USE_DistrictLabel1
        '
        USE_DistrictLabel1.AutoSize = True
        USE_DistrictLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_DistrictLabel1.Location = New System.Drawing.Point(270, 80)
        USE_DistrictLabel1.Name = "USE_DistrictLabel1"
        USE_DistrictLabel1.Size = New System.Drawing.Size(47, 14)
        USE_DistrictLabel1.TabIndex = 58
        USE_DistrictLabel1.Text = "District *"
        '
        'USE_LocAddressLabel
        '
        USE_LocAddressLabel.AutoSize = True
        USE_LocAddressLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_LocAddressLabel.Location = New System.Drawing.Point(268, 109)
        USE_LocAddressLabel.Name = "USE_LocAddressLabel"
        USE_LocAddressLabel.Size = New System.Drawing.Size(49, 14)
        USE_LocAddressLabel.TabIndex = 7
        USE_LocAddressLabel.Text = "Address"
        '
        'USE_TypeLabel
        '
        USE_TypeLabel.AutoSize = True
        USE_TypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_TypeLabel.Location = New System.Drawing.Point(248, 29)
        USE_TypeLabel.Name = "USE_TypeLabel"
        USE_TypeLabel.Size = New System.Drawing.Size(69, 14)
        USE_TypeLabel.TabIndex = 57
        USE_TypeLabel.Text = "Usage Type*"
        '
        'USE_ArrestsLabel
        '
        USE_ArrestsLabel.AutoSize = True
        USE_ArrestsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_ArrestsLabel.ForeColor = System.Drawing.Color.Black
        USE_ArrestsLabel.Location = New System.Drawing.Point(39, 90)
        USE_ArrestsLabel.Name = "USE_ArrestsLabel"
        USE_ArrestsLabel.Size = New System.Drawing.Size(93, 14)
        USE_ArrestsLabel.TabIndex = 0
        USE_ArrestsLabel.Text = "Arrests involved?"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(202, 90)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(66, 14)
        Label5.TabIndex = 3
        Label5.Text = "# of Arrests"
        '
        'USE_WarrantByk9Label
        '
        USE_WarrantByk9Label.AutoSize = True
        USE_WarrantByk9Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_WarrantByk9Label.ForeColor = System.Drawing.Color.Black
        USE_WarrantByk9Label.Location = New System.Drawing.Point(393, 91)
        USE_WarrantByk9Label.Name = "USE_WarrantByk9Label"
        USE_WarrantByk9Label.Size = New System.Drawing.Size(125, 14)
        USE_WarrantByk9Label.TabIndex = 4
        USE_WarrantByk9Label.Text = "Warrant obtained by K-9"
        '
        'USE_WarrantNumLabel
        '
        USE_WarrantNumLabel.AutoSize = True
        USE_WarrantNumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_WarrantNumLabel.ForeColor = System.Drawing.Color.Black
        USE_WarrantNumLabel.Location = New System.Drawing.Point(213, 54)
        USE_WarrantNumLabel.Name = "USE_WarrantNumLabel"
        USE_WarrantNumLabel.Size = New System.Drawing.Size(55, 14)
        USE_WarrantNumLabel.TabIndex = 6
        USE_WarrantNumLabel.Text = "Warrant #"
        '
        'USE_WarrantLabel
        '
        USE_WarrantLabel.AutoSize = True
        USE_WarrantLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_WarrantLabel.ForeColor = System.Drawing.Color.Black
        USE_WarrantLabel.Location = New System.Drawing.Point(48, 54)
        USE_WarrantLabel.Name = "USE_WarrantLabel"
        USE_WarrantLabel.Size = New System.Drawing.Size(84, 14)
        USE_WarrantLabel.TabIndex = 8
        USE_WarrantLabel.Text = "Search warrant"
        '
        'USE_UOFLabel
        '
        USE_UOFLabel.AutoSize = True
        USE_UOFLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_UOFLabel.ForeColor = System.Drawing.Color.Black
        USE_UOFLabel.Location = New System.Drawing.Point(378, 54)
        USE_UOFLabel.Name = "USE_UOFLabel"
        USE_UOFLabel.Size = New System.Drawing.Size(96, 14)
        USE_UOFLabel.TabIndex = 11
        USE_UOFLabel.Text = "K-9 force involved"
        '
        'TNG_CompTimeLabel
        '
        TNG_CompTimeLabel.AutoSize = True
        TNG_CompTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_CompTimeLabel.ForeColor = System.Drawing.Color.Black
        TNG_CompTimeLabel.Location = New System.Drawing.Point(31, 113)
        TNG_CompTimeLabel.Name = "TNG_CompTimeLabel"
        TNG_CompTimeLabel.Size = New System.Drawing.Size(98, 14)
        TNG_CompTimeLabel.TabIndex = 58
        TNG_CompTimeLabel.Text = "Compensated Time"
        '
        'TNG_NonCompLabel
        '
        TNG_NonCompLabel.AutoSize = True
        TNG_NonCompLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_NonCompLabel.ForeColor = System.Drawing.Color.Black
        TNG_NonCompLabel.Location = New System.Drawing.Point(19, 139)
        TNG_NonCompLabel.Name = "TNG_NonCompLabel"
        TNG_NonCompLabel.Size = New System.Drawing.Size(110, 14)
        TNG_NonCompLabel.TabIndex = 60
        TNG_NonCompLabel.Text = "Uncompensated Time"
        '
        'USE_BegMilesLabel
        '
        USE_BegMilesLabel.AutoSize = True
        USE_BegMilesLabel.Location = New System.Drawing.Point(341, 66)
        USE_BegMilesLabel.Name = "USE_BegMilesLabel"
        USE_BegMilesLabel.Size = New System.Drawing.Size(94, 13)
        USE_BegMilesLabel.TabIndex = 1
        USE_BegMilesLabel.Text = "Beginning Mileage"
        '
        'USE_EndMilesLabel
        '
        USE_EndMilesLabel.AutoSize = True
        USE_EndMilesLabel.Location = New System.Drawing.Point(355, 92)
        USE_EndMilesLabel.Name = "USE_EndMilesLabel"
        USE_EndMilesLabel.Size = New System.Drawing.Size(80, 13)
        USE_EndMilesLabel.TabIndex = 3
        USE_EndMilesLabel.Text = "Ending Mileage"
        '
        'USE_TotMilesLabel
        '
        USE_TotMilesLabel.AutoSize = True
        USE_TotMilesLabel.Location = New System.Drawing.Point(364, 118)
        USE_TotMilesLabel.Name = "USE_TotMilesLabel"
        USE_TotMilesLabel.Size = New System.Drawing.Size(71, 13)
        USE_TotMilesLabel.TabIndex = 5
        USE_TotMilesLabel.Text = "Total Mileage"
        '
        'USE_Weather1Label
        '
        USE_Weather1Label.AutoSize = True
        USE_Weather1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_Weather1Label.ForeColor = System.Drawing.Color.Black
        USE_Weather1Label.Location = New System.Drawing.Point(321, 43)
        USE_Weather1Label.Name = "USE_Weather1Label"
        USE_Weather1Label.Size = New System.Drawing.Size(117, 14)
        USE_Weather1Label.TabIndex = 0
        USE_Weather1Label.Text = "Weather Condition #1 *"
        '
        'USE_Weather2Label
        '
        USE_Weather2Label.AutoSize = True
        USE_Weather2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_Weather2Label.ForeColor = System.Drawing.Color.Black
        USE_Weather2Label.Location = New System.Drawing.Point(321, 70)
        USE_Weather2Label.Name = "USE_Weather2Label"
        USE_Weather2Label.Size = New System.Drawing.Size(117, 14)
        USE_Weather2Label.TabIndex = 2
        USE_Weather2Label.Text = "Weather Condition #2 *"
        '
        'USE_TempLabel
        '
        USE_TempLabel.AutoSize = True
        USE_TempLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_TempLabel.ForeColor = System.Drawing.Color.Black
        USE_TempLabel.Location = New System.Drawing.Point(66, 98)
        USE_TempLabel.Name = "USE_TempLabel"
        USE_TempLabel.Size = New System.Drawing.Size(83, 14)
        USE_TempLabel.TabIndex = 4
        USE_TempLabel.Text = " Temperature F."
        '
        'USE_WindLabel
        '
        USE_WindLabel.AutoSize = True
        USE_WindLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_WindLabel.ForeColor = System.Drawing.Color.Black
        USE_WindLabel.Location = New System.Drawing.Point(60, 70)
        USE_WindLabel.Name = "USE_WindLabel"
        USE_WindLabel.Size = New System.Drawing.Size(89, 14)
        USE_WindLabel.TabIndex = 6
        USE_WindLabel.Text = "Primary Wind Dir."
        '
        'USE_GroundCondLabel
        '
        USE_GroundCondLabel.AutoSize = True
        USE_GroundCondLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_GroundCondLabel.ForeColor = System.Drawing.Color.Black
        USE_GroundCondLabel.Location = New System.Drawing.Point(20, 43)
        USE_GroundCondLabel.Name = "USE_GroundCondLabel"
        USE_GroundCondLabel.Size = New System.Drawing.Size(136, 14)
        USE_GroundCondLabel.TabIndex = 8
        USE_GroundCondLabel.Text = "Primary Ground Condition *"
        '
        'USE_TotTimeLabel
        '
        USE_TotTimeLabel.AutoSize = True
        USE_TotTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_TotTimeLabel.ForeColor = System.Drawing.Color.Black
        USE_TotTimeLabel.Location = New System.Drawing.Point(20, 158)
        USE_TotTimeLabel.Name = "USE_TotTimeLabel"
        USE_TotTimeLabel.Size = New System.Drawing.Size(55, 14)
        USE_TotTimeLabel.TabIndex = 97
        USE_TotTimeLabel.Text = "Total Time"
        '
        'USE_DateLabel
        '
        USE_DateLabel.AutoSize = True
        USE_DateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_DateLabel.ForeColor = System.Drawing.Color.Black
        USE_DateLabel.Location = New System.Drawing.Point(12, 54)
        USE_DateLabel.Name = "USE_DateLabel"
        USE_DateLabel.Size = New System.Drawing.Size(63, 14)
        USE_DateLabel.TabIndex = 86
        USE_DateLabel.Text = "Usage Date"
        '
        'USE_DepartTimeLabel
        '
        USE_DepartTimeLabel.AutoSize = True
        USE_DepartTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_DepartTimeLabel.ForeColor = System.Drawing.Color.Black
        USE_DepartTimeLabel.Location = New System.Drawing.Point(1, 80)
        USE_DepartTimeLabel.Name = "USE_DepartTimeLabel"
        USE_DepartTimeLabel.Size = New System.Drawing.Size(74, 14)
        USE_DepartTimeLabel.TabIndex = 93
        USE_DepartTimeLabel.Text = "Dispatch Time"
        '
        'USE_ArriveTimeLabel
        '
        USE_ArriveTimeLabel.AutoSize = True
        USE_ArriveTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_ArriveTimeLabel.ForeColor = System.Drawing.Color.Black
        USE_ArriveTimeLabel.Location = New System.Drawing.Point(11, 106)
        USE_ArriveTimeLabel.Name = "USE_ArriveTimeLabel"
        USE_ArriveTimeLabel.Size = New System.Drawing.Size(64, 14)
        USE_ArriveTimeLabel.TabIndex = 95
        USE_ArriveTimeLabel.Text = "Arrival Time"
        '
        'USE_ClearTimeLabel
        '
        USE_ClearTimeLabel.AutoSize = True
        USE_ClearTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        USE_ClearTimeLabel.ForeColor = System.Drawing.Color.Black
        USE_ClearTimeLabel.Location = New System.Drawing.Point(6, 133)
        USE_ClearTimeLabel.Name = "USE_ClearTimeLabel"
        USE_ClearTimeLabel.Size = New System.Drawing.Size(69, 14)
        USE_ClearTimeLabel.TabIndex = 96
        USE_ClearTimeLabel.Text = "Cleared Time"
        '
        'UsageReportDataBindingSource
        '
        Me.UsageReportDataBindingSource.DataMember = "UsageReportData"
        Me.UsageReportDataBindingSource.DataSource = Me.DsTngReport
        '
        'DsTngReport
        '
        Me.DsTngReport.DataSetName = "DsTngReport"
        Me.DsTngReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.UsageactsDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(700, 429)
        Me.SplitContainer1.SplitterDistance = 280
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(681, 221)
        Me.TabControl1.TabIndex = 34
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.lnkUpdate)
        Me.TabPage1.Controls.Add(Me.btnUseDate)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.USE_TotTimeTextBox)
        Me.TabPage1.Controls.Add(Me.btnCtimeCal)
        Me.TabPage1.Controls.Add(Me.btnAtimeCal)
        Me.TabPage1.Controls.Add(Me.btnUdateCal)
        Me.TabPage1.Controls.Add(Me.USE_ArriveTimeTextBox)
        Me.TabPage1.Controls.Add(Me.USE_DepartTimeTextBox)
        Me.TabPage1.Controls.Add(USE_TotTimeLabel)
        Me.TabPage1.Controls.Add(Me.USE_DateTextBox)
        Me.TabPage1.Controls.Add(USE_DateLabel)
        Me.TabPage1.Controls.Add(USE_DepartTimeLabel)
        Me.TabPage1.Controls.Add(USE_ArriveTimeLabel)
        Me.TabPage1.Controls.Add(Me.USE_ClearTimeTextBox)
        Me.TabPage1.Controls.Add(USE_ClearTimeLabel)
        Me.TabPage1.Controls.Add(Me.USE_K9TextBox)
        Me.TabPage1.Controls.Add(Me.USE_ReqMethodTextBox)
        Me.TabPage1.Controls.Add(Me.USE_DistrictTextBox)
        Me.TabPage1.Controls.Add(Me.USE_HandlerTextBox)
        Me.TabPage1.Controls.Add(Me.USE_TypeTextBox)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.btnAutoNumber)
        Me.TabPage1.Controls.Add(AgyNumLabel)
        Me.TabPage1.Controls.Add(Me.USE_AgyNumTextBox)
        Me.TabPage1.Controls.Add(Me.USE_IDTextBox)
        Me.TabPage1.Controls.Add(USE_K9Label)
        Me.TabPage1.Controls.Add(USE_HandlerLabel)
        Me.TabPage1.Controls.Add(USE_ReqForLabel)
        Me.TabPage1.Controls.Add(USE_ReqOfficerLabel)
        Me.TabPage1.Controls.Add(USE_ReqAgyLabel)
        Me.TabPage1.Controls.Add(USE_LocCityLabel)
        Me.TabPage1.Controls.Add(USE_ReqMethodLabel)
        Me.TabPage1.Controls.Add(USE_DistrictLabel1)
        Me.TabPage1.Controls.Add(USE_LocAddressLabel)
        Me.TabPage1.Controls.Add(USE_TypeLabel)
        Me.TabPage1.Controls.Add(Me.cboReqFor)
        Me.TabPage1.Controls.Add(Me.cboReqOfficer)
        Me.TabPage1.Controls.Add(Me.cboReqAgency)
        Me.TabPage1.Controls.Add(Me.cboCity)
        Me.TabPage1.Controls.Add(Me.USE_ActPresentCheckBox)
        Me.TabPage1.Controls.Add(Me.cboUseAddress)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(673, 195)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Info"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.BbtnOk)
        Me.Panel1.Controls.Add(Me.MonthCalendar1)
        Me.Panel1.Location = New System.Drawing.Point(191, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(475, 10)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(285, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(171, 66)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Date/Time Entry"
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
        Me.MaskedTextBox2.TabIndex = 0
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
        Me.Label6.Location = New System.Drawing.Point(290, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 55)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Select a date to insert."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.Location = New System.Drawing.Point(372, 141)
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
        Me.BbtnOk.Location = New System.Drawing.Point(285, 141)
        Me.BbtnOk.Name = "BbtnOk"
        Me.BbtnOk.Size = New System.Drawing.Size(85, 23)
        Me.BbtnOk.TabIndex = 3
        Me.BbtnOk.Text = "Insert"
        Me.BbtnOk.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(18, 9)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 2
        '
        'lnkUpdate
        '
        Me.lnkUpdate.AutoSize = True
        Me.lnkUpdate.Location = New System.Drawing.Point(169, 158)
        Me.lnkUpdate.Name = "lnkUpdate"
        Me.lnkUpdate.Size = New System.Drawing.Size(69, 13)
        Me.lnkUpdate.TabIndex = 99
        Me.lnkUpdate.TabStop = True
        Me.lnkUpdate.Text = "Update Total"
        '
        'btnUseDate
        '
        Me.btnUseDate.BackgroundImage = CType(resources.GetObject("btnUseDate.BackgroundImage"), System.Drawing.Image)
        Me.btnUseDate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUseDate.Location = New System.Drawing.Point(215, 49)
        Me.btnUseDate.Name = "btnUseDate"
        Me.btnUseDate.Size = New System.Drawing.Size(26, 24)
        Me.btnUseDate.TabIndex = 3
        Me.btnUseDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnUseDate, "Choose a date for this field from a calendar. Also sets the 'Usage Date' field.")
        Me.btnUseDate.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(100, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 15)
        Me.Label13.TabIndex = 98
        Me.Label13.Text = "Dates and Times"
        '
        'USE_TotTimeTextBox
        '
        Me.USE_TotTimeTextBox.BackColor = System.Drawing.Color.White
        Me.USE_TotTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_TotTime", True))
        Me.USE_TotTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_TotTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_TotTimeTextBox.Location = New System.Drawing.Point(103, 155)
        Me.USE_TotTimeTextBox.Name = "USE_TotTimeTextBox"
        Me.USE_TotTimeTextBox.ReadOnly = True
        Me.USE_TotTimeTextBox.Size = New System.Drawing.Size(60, 20)
        Me.USE_TotTimeTextBox.TabIndex = 10
        Me.USE_TotTimeTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.USE_TotTimeTextBox, "Total session time")
        '
        'USEMainBindingSource
        '
        Me.USEMainBindingSource.DataMember = "USEMain"
        Me.USEMainBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'btnCtimeCal
        '
        Me.btnCtimeCal.BackgroundImage = CType(resources.GetObject("btnCtimeCal.BackgroundImage"), System.Drawing.Image)
        Me.btnCtimeCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCtimeCal.Location = New System.Drawing.Point(215, 127)
        Me.btnCtimeCal.Name = "btnCtimeCal"
        Me.btnCtimeCal.Size = New System.Drawing.Size(26, 23)
        Me.btnCtimeCal.TabIndex = 9
        Me.btnCtimeCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnCtimeCal, "Choose a date for this field from a calendar.")
        Me.btnCtimeCal.UseVisualStyleBackColor = True
        '
        'btnAtimeCal
        '
        Me.btnAtimeCal.BackgroundImage = CType(resources.GetObject("btnAtimeCal.BackgroundImage"), System.Drawing.Image)
        Me.btnAtimeCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAtimeCal.Location = New System.Drawing.Point(215, 102)
        Me.btnAtimeCal.Name = "btnAtimeCal"
        Me.btnAtimeCal.Size = New System.Drawing.Size(26, 22)
        Me.btnAtimeCal.TabIndex = 7
        Me.btnAtimeCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnAtimeCal, "Choose a date for this field from a calendar.")
        Me.btnAtimeCal.UseVisualStyleBackColor = True
        '
        'btnUdateCal
        '
        Me.btnUdateCal.BackgroundImage = CType(resources.GetObject("btnUdateCal.BackgroundImage"), System.Drawing.Image)
        Me.btnUdateCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUdateCal.Location = New System.Drawing.Point(215, 75)
        Me.btnUdateCal.Name = "btnUdateCal"
        Me.btnUdateCal.Size = New System.Drawing.Size(26, 24)
        Me.btnUdateCal.TabIndex = 5
        Me.btnUdateCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnUdateCal, "Choose a date for this field from a calendar. Also sets the 'Usage Date' field.")
        Me.btnUdateCal.UseVisualStyleBackColor = True
        '
        'USE_ArriveTimeTextBox
        '
        Me.USE_ArriveTimeTextBox.CausesValidation = False
        Me.USE_ArriveTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ArriveTime", True))
        Me.USE_ArriveTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_ArriveTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_ArriveTimeTextBox.Location = New System.Drawing.Point(103, 103)
        Me.USE_ArriveTimeTextBox.Name = "USE_ArriveTimeTextBox"
        Me.USE_ArriveTimeTextBox.Size = New System.Drawing.Size(111, 20)
        Me.USE_ArriveTimeTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.USE_ArriveTimeTextBox, "The date and time that the officer arrived on scene or began the usage.")
        '
        'USE_DepartTimeTextBox
        '
        Me.USE_DepartTimeTextBox.CausesValidation = False
        Me.USE_DepartTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_DepartTime", True))
        Me.USE_DepartTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_DepartTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_DepartTimeTextBox.Location = New System.Drawing.Point(103, 77)
        Me.USE_DepartTimeTextBox.Name = "USE_DepartTimeTextBox"
        Me.USE_DepartTimeTextBox.Size = New System.Drawing.Size(111, 20)
        Me.USE_DepartTimeTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.USE_DepartTimeTextBox, "The date and time that the call or 'Usage was dispatched. This can also be the sa" & _
                "me as the arrival time if the dispatch time is not known.")
        '
        'USE_DateTextBox
        '
        Me.USE_DateTextBox.BackColor = System.Drawing.Color.White
        Me.USE_DateTextBox.CausesValidation = False
        Me.USE_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Date", True))
        Me.USE_DateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_DateTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_DateTextBox.Location = New System.Drawing.Point(103, 51)
        Me.USE_DateTextBox.Name = "USE_DateTextBox"
        Me.USE_DateTextBox.Size = New System.Drawing.Size(111, 20)
        Me.USE_DateTextBox.TabIndex = 2
        Me.USE_DateTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.USE_DateTextBox, "The date the usage actually occurred. This date is taken from the date of the 'Di" & _
                "spatch Time' field. ")
        '
        'USE_ClearTimeTextBox
        '
        Me.USE_ClearTimeTextBox.CausesValidation = False
        Me.USE_ClearTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ClearTime", True))
        Me.USE_ClearTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_ClearTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_ClearTimeTextBox.Location = New System.Drawing.Point(103, 129)
        Me.USE_ClearTimeTextBox.Name = "USE_ClearTimeTextBox"
        Me.USE_ClearTimeTextBox.Size = New System.Drawing.Size(111, 20)
        Me.USE_ClearTimeTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.USE_ClearTimeTextBox, "The date and time that the officer cleared the scene or ended the usage.")
        '
        'USE_K9TextBox
        '
        Me.USE_K9TextBox.BackColor = System.Drawing.Color.White
        Me.USE_K9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_K9", True))
        Me.USE_K9TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_K9TextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_K9TextBox.Location = New System.Drawing.Point(554, 50)
        Me.USE_K9TextBox.Name = "USE_K9TextBox"
        Me.USE_K9TextBox.ReadOnly = True
        Me.USE_K9TextBox.Size = New System.Drawing.Size(112, 20)
        Me.USE_K9TextBox.TabIndex = 13
        Me.USE_K9TextBox.TabStop = False
        '
        'USE_ReqMethodTextBox
        '
        Me.USE_ReqMethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ReqMethod", True))
        Me.USE_ReqMethodTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_ReqMethodTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_ReqMethodTextBox.Location = New System.Drawing.Point(554, 78)
        Me.USE_ReqMethodTextBox.Name = "USE_ReqMethodTextBox"
        Me.USE_ReqMethodTextBox.Size = New System.Drawing.Size(112, 20)
        Me.USE_ReqMethodTextBox.TabIndex = 15
        '
        'USE_DistrictTextBox
        '
        Me.USE_DistrictTextBox.BackColor = System.Drawing.Color.White
        Me.USE_DistrictTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_District", True))
        Me.USE_DistrictTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_DistrictTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_DistrictTextBox.Location = New System.Drawing.Point(345, 77)
        Me.USE_DistrictTextBox.Name = "USE_DistrictTextBox"
        Me.USE_DistrictTextBox.ReadOnly = True
        Me.USE_DistrictTextBox.Size = New System.Drawing.Size(109, 20)
        Me.USE_DistrictTextBox.TabIndex = 14
        '
        'USE_HandlerTextBox
        '
        Me.USE_HandlerTextBox.BackColor = System.Drawing.Color.White
        Me.USE_HandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Handler", True))
        Me.USE_HandlerTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_HandlerTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_HandlerTextBox.Location = New System.Drawing.Point(345, 51)
        Me.USE_HandlerTextBox.Name = "USE_HandlerTextBox"
        Me.USE_HandlerTextBox.ReadOnly = True
        Me.USE_HandlerTextBox.Size = New System.Drawing.Size(109, 20)
        Me.USE_HandlerTextBox.TabIndex = 12
        Me.USE_HandlerTextBox.TabStop = False
        '
        'USE_TypeTextBox
        '
        Me.USE_TypeTextBox.BackColor = System.Drawing.Color.White
        Me.USE_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Type", True))
        Me.USE_TypeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_TypeTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_TypeTextBox.Location = New System.Drawing.Point(345, 22)
        Me.USE_TypeTextBox.Name = "USE_TypeTextBox"
        Me.USE_TypeTextBox.ReadOnly = True
        Me.USE_TypeTextBox.Size = New System.Drawing.Size(321, 21)
        Me.USE_TypeTextBox.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(275, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(374, 14)
        Me.Label12.TabIndex = 81
        Me.Label12.Text = "This is where general info for the current Usage report is entered."
        '
        'btnAutoNumber
        '
        Me.btnAutoNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoNumber.Location = New System.Drawing.Point(215, 5)
        Me.btnAutoNumber.Name = "btnAutoNumber"
        Me.btnAutoNumber.Size = New System.Drawing.Size(26, 22)
        Me.btnAutoNumber.TabIndex = 1
        Me.btnAutoNumber.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnAutoNumber, "Automatically create a reference number for this usage report using a 'U', the fi" & _
                "rst two letters of the handlers name and date/time information.")
        Me.btnAutoNumber.UseVisualStyleBackColor = True
        '
        'USE_AgyNumTextBox
        '
        Me.USE_AgyNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_AgyNum", True))
        Me.USE_AgyNumTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_AgyNumTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_AgyNumTextBox.Location = New System.Drawing.Point(91, 7)
        Me.USE_AgyNumTextBox.Name = "USE_AgyNumTextBox"
        Me.USE_AgyNumTextBox.Size = New System.Drawing.Size(123, 20)
        Me.USE_AgyNumTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.USE_AgyNumTextBox, "Enter a reference number here or click the auto-fill button to allow CYDERIA to cr" & _
                "eate a number for you.")
        '
        'USE_IDTextBox
        '
        Me.USE_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ID", True))
        Me.USE_IDTextBox.Enabled = False
        Me.USE_IDTextBox.Location = New System.Drawing.Point(93, 7)
        Me.USE_IDTextBox.Name = "USE_IDTextBox"
        Me.USE_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.USE_IDTextBox.TabIndex = 77
        '
        'cboReqFor
        '
        Me.cboReqFor.AllowDrop = True
        Me.cboReqFor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboReqFor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReqFor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ReqFor", True))
        Me.cboReqFor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReqFor.ForeColor = System.Drawing.Color.Black
        Me.cboReqFor.FormattingEnabled = True
        Me.cboReqFor.Location = New System.Drawing.Point(345, 161)
        Me.cboReqFor.MaxDropDownItems = 20
        Me.cboReqFor.Name = "cboReqFor"
        Me.cboReqFor.Size = New System.Drawing.Size(321, 22)
        Me.cboReqFor.TabIndex = 21
        '
        'cboReqOfficer
        '
        Me.cboReqOfficer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboReqOfficer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReqOfficer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ReqOfficer", True))
        Me.cboReqOfficer.DropDownWidth = 100
        Me.cboReqOfficer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReqOfficer.ForeColor = System.Drawing.Color.Black
        Me.cboReqOfficer.FormattingEnabled = True
        Me.cboReqOfficer.Location = New System.Drawing.Point(575, 133)
        Me.cboReqOfficer.MaxDropDownItems = 20
        Me.cboReqOfficer.Name = "cboReqOfficer"
        Me.cboReqOfficer.Size = New System.Drawing.Size(91, 22)
        Me.cboReqOfficer.TabIndex = 20
        '
        'cboReqAgency
        '
        Me.cboReqAgency.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboReqAgency.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReqAgency.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ReqAgy", True))
        Me.cboReqAgency.DropDownWidth = 145
        Me.cboReqAgency.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReqAgency.ForeColor = System.Drawing.Color.Black
        Me.cboReqAgency.FormattingEnabled = True
        Me.cboReqAgency.Location = New System.Drawing.Point(345, 133)
        Me.cboReqAgency.MaxDropDownItems = 20
        Me.cboReqAgency.Name = "cboReqAgency"
        Me.cboReqAgency.Size = New System.Drawing.Size(135, 22)
        Me.cboReqAgency.TabIndex = 19
        '
        'cboCity
        '
        Me.cboCity.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCity.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_LocCity", True))
        Me.cboCity.DropDownWidth = 120
        Me.cboCity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCity.ForeColor = System.Drawing.Color.Black
        Me.cboCity.FormattingEnabled = True
        Me.cboCity.Location = New System.Drawing.Point(575, 105)
        Me.cboCity.MaxDropDownItems = 20
        Me.cboCity.Name = "cboCity"
        Me.cboCity.Size = New System.Drawing.Size(91, 22)
        Me.cboCity.TabIndex = 18
        '
        'USE_ActPresentCheckBox
        '
        Me.USE_ActPresentCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_ActPresent", True))
        Me.USE_ActPresentCheckBox.Enabled = False
        Me.USE_ActPresentCheckBox.Location = New System.Drawing.Point(626, 159)
        Me.USE_ActPresentCheckBox.Name = "USE_ActPresentCheckBox"
        Me.USE_ActPresentCheckBox.Size = New System.Drawing.Size(43, 24)
        Me.USE_ActPresentCheckBox.TabIndex = 24
        Me.USE_ActPresentCheckBox.TabStop = False
        Me.USE_ActPresentCheckBox.Visible = False
        '
        'cboUseAddress
        '
        Me.cboUseAddress.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboUseAddress.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUseAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_LocAddress", True))
        Me.cboUseAddress.DropDownWidth = 175
        Me.cboUseAddress.FormattingEnabled = True
        Me.cboUseAddress.Location = New System.Drawing.Point(345, 104)
        Me.cboUseAddress.MaxDropDownItems = 30
        Me.cboUseAddress.Name = "cboUseAddress"
        Me.cboUseAddress.Size = New System.Drawing.Size(161, 21)
        Me.cboUseAddress.TabIndex = 16
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.btnAddAct)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(673, 195)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Activities"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(21, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(305, 71)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Usage activities are designed to track the individual tasks that are performed du" & _
            "ring a deployment or K-9 usage. For each Usage Record, there must be at least on" & _
            "e Usage Activity entered. "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(6, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(466, 14)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "This is where individual Usage tasks for the current Usage report can be accessed" & _
            "."
        '
        'btnAddAct
        '
        Me.btnAddAct.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddAct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAct.ForeColor = System.Drawing.Color.Blue
        Me.btnAddAct.Image = CType(resources.GetObject("btnAddAct.Image"), System.Drawing.Image)
        Me.btnAddAct.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddAct.Location = New System.Drawing.Point(58, 121)
        Me.btnAddAct.Name = "btnAddAct"
        Me.btnAddAct.Size = New System.Drawing.Size(240, 29)
        Me.btnAddAct.TabIndex = 48
        Me.btnAddAct.TabStop = False
        Me.btnAddAct.Text = "Add/View/Edit Usage Activity"
        Me.ToolTip1.SetToolTip(Me.btnAddAct, "Add a new training activity.")
        Me.btnAddAct.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(673, 195)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = " Warrant/ Arrest"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(USE_UOFLabel)
        Me.GroupBox3.Controls.Add(Me.USE_ArrestsComboBox)
        Me.GroupBox3.Controls.Add(Me.USE_UOFComboBox)
        Me.GroupBox3.Controls.Add(USE_ArrestsLabel)
        Me.GroupBox3.Controls.Add(Me.USE_WarrantComboBox)
        Me.GroupBox3.Controls.Add(USE_WarrantLabel)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox3.Controls.Add(USE_WarrantByk9Label)
        Me.GroupBox3.Controls.Add(USE_WarrantNumLabel)
        Me.GroupBox3.Controls.Add(Label5)
        Me.GroupBox3.Controls.Add(Me.USE_WarrantByk9CheckBox)
        Me.GroupBox3.Controls.Add(Me.USE_WarrantNumTextBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(55, 31)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 127)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Warrant and Arrest Information"
        '
        'USE_ArrestsComboBox
        '
        Me.USE_ArrestsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Arrests", True))
        Me.USE_ArrestsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.USE_ArrestsComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_ArrestsComboBox.ForeColor = System.Drawing.Color.Black
        Me.USE_ArrestsComboBox.FormattingEnabled = True
        Me.USE_ArrestsComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.USE_ArrestsComboBox.Location = New System.Drawing.Point(133, 87)
        Me.USE_ArrestsComboBox.Name = "USE_ArrestsComboBox"
        Me.USE_ArrestsComboBox.Size = New System.Drawing.Size(55, 22)
        Me.USE_ArrestsComboBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.USE_ArrestsComboBox, "Were there any arrests resulting from this usage.")
        '
        'USE_UOFComboBox
        '
        Me.USE_UOFComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_UOF", True))
        Me.USE_UOFComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.USE_UOFComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_UOFComboBox.ForeColor = System.Drawing.Color.Black
        Me.USE_UOFComboBox.FormattingEnabled = True
        Me.USE_UOFComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.USE_UOFComboBox.Location = New System.Drawing.Point(477, 51)
        Me.USE_UOFComboBox.Name = "USE_UOFComboBox"
        Me.USE_UOFComboBox.Size = New System.Drawing.Size(57, 22)
        Me.USE_UOFComboBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.USE_UOFComboBox, "Was physical K-9 force employed?")
        '
        'USE_WarrantComboBox
        '
        Me.USE_WarrantComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Warrant", True))
        Me.USE_WarrantComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.USE_WarrantComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_WarrantComboBox.ForeColor = System.Drawing.Color.Black
        Me.USE_WarrantComboBox.FormattingEnabled = True
        Me.USE_WarrantComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.USE_WarrantComboBox.Location = New System.Drawing.Point(133, 51)
        Me.USE_WarrantComboBox.Name = "USE_WarrantComboBox"
        Me.USE_WarrantComboBox.Size = New System.Drawing.Size(53, 22)
        Me.USE_WarrantComboBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.USE_WarrantComboBox, "Denotes whether or not a search warrant was obtained.")
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.USEMainBindingSource, "USE_NumArrests", True))
        Me.NumericUpDown2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Location = New System.Drawing.Point(274, 88)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, "Number of arrests.")
        '
        'USE_WarrantByk9CheckBox
        '
        Me.USE_WarrantByk9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_WarrantByk9", True))
        Me.USE_WarrantByk9CheckBox.Location = New System.Drawing.Point(378, 86)
        Me.USE_WarrantByk9CheckBox.Name = "USE_WarrantByk9CheckBox"
        Me.USE_WarrantByk9CheckBox.Size = New System.Drawing.Size(23, 24)
        Me.USE_WarrantByk9CheckBox.TabIndex = 5
        Me.USE_WarrantByk9CheckBox.TabStop = False
        '
        'USE_WarrantNumTextBox
        '
        Me.USE_WarrantNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_WarrantNum", True))
        Me.USE_WarrantNumTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_WarrantNumTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_WarrantNumTextBox.Location = New System.Drawing.Point(274, 51)
        Me.USE_WarrantNumTextBox.Name = "USE_WarrantNumTextBox"
        Me.USE_WarrantNumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.USE_WarrantNumTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.USE_WarrantNumTextBox, "Enter a warrant # here, if applicable.")
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(USE_TotMilesLabel)
        Me.TabPage5.Controls.Add(Me.USE_TotMilesTextBox)
        Me.TabPage5.Controls.Add(USE_EndMilesLabel)
        Me.TabPage5.Controls.Add(Me.USE_EndMilesTextBox)
        Me.TabPage5.Controls.Add(USE_BegMilesLabel)
        Me.TabPage5.Controls.Add(Me.USE_BegMilesTextBox)
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(673, 195)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Compensation/ Mileage"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'USE_TotMilesTextBox
        '
        Me.USE_TotMilesTextBox.BackColor = System.Drawing.Color.White
        Me.USE_TotMilesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_TotMiles", True))
        Me.USE_TotMilesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_TotMilesTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_TotMilesTextBox.Location = New System.Drawing.Point(441, 115)
        Me.USE_TotMilesTextBox.Name = "USE_TotMilesTextBox"
        Me.USE_TotMilesTextBox.ReadOnly = True
        Me.USE_TotMilesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.USE_TotMilesTextBox.TabIndex = 4
        Me.USE_TotMilesTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.USE_TotMilesTextBox, "Total mileage for this usage.")
        '
        'USE_EndMilesTextBox
        '
        Me.USE_EndMilesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_EndMiles", True))
        Me.USE_EndMilesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_EndMilesTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_EndMilesTextBox.Location = New System.Drawing.Point(441, 89)
        Me.USE_EndMilesTextBox.Name = "USE_EndMilesTextBox"
        Me.USE_EndMilesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.USE_EndMilesTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.USE_EndMilesTextBox, "Enter the vehicle mileage on arrival.")
        '
        'USE_BegMilesTextBox
        '
        Me.USE_BegMilesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_BegMiles", True))
        Me.USE_BegMilesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_BegMilesTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_BegMilesTextBox.Location = New System.Drawing.Point(441, 63)
        Me.USE_BegMilesTextBox.Name = "USE_BegMilesTextBox"
        Me.USE_BegMilesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.USE_BegMilesTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.USE_BegMilesTextBox, "Enter the vehicle mileage on departure.")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RbOffNonComp)
        Me.GroupBox2.Controls.Add(Me.RbOffComp)
        Me.GroupBox2.Controls.Add(Me.RbOnduty)
        Me.GroupBox2.Controls.Add(TNG_CompTimeLabel)
        Me.GroupBox2.Controls.Add(Me.USE_CompTimeTextBox)
        Me.GroupBox2.Controls.Add(Me.USE_UnCompTextBox)
        Me.GroupBox2.Controls.Add(TNG_NonCompLabel)
        Me.GroupBox2.Controls.Add(Me.USE_DutyStatTextBox)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(32, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(273, 169)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Compensation"
        '
        'RbOffNonComp
        '
        Me.RbOffNonComp.AutoSize = True
        Me.RbOffNonComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbOffNonComp.ForeColor = System.Drawing.Color.Black
        Me.RbOffNonComp.Location = New System.Drawing.Point(28, 76)
        Me.RbOffNonComp.Name = "RbOffNonComp"
        Me.RbOffNonComp.Size = New System.Drawing.Size(146, 18)
        Me.RbOffNonComp.TabIndex = 2
        Me.RbOffNonComp.Text = "Off Duty uncompensated"
        Me.RbOffNonComp.UseVisualStyleBackColor = True
        '
        'RbOffComp
        '
        Me.RbOffComp.AutoSize = True
        Me.RbOffComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbOffComp.ForeColor = System.Drawing.Color.Black
        Me.RbOffComp.Location = New System.Drawing.Point(28, 52)
        Me.RbOffComp.Name = "RbOffComp"
        Me.RbOffComp.Size = New System.Drawing.Size(134, 18)
        Me.RbOffComp.TabIndex = 1
        Me.RbOffComp.Text = "Off Duty compensated"
        Me.RbOffComp.UseVisualStyleBackColor = True
        '
        'RbOnduty
        '
        Me.RbOnduty.AutoSize = True
        Me.RbOnduty.Checked = True
        Me.RbOnduty.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbOnduty.ForeColor = System.Drawing.Color.Black
        Me.RbOnduty.Location = New System.Drawing.Point(28, 27)
        Me.RbOnduty.Name = "RbOnduty"
        Me.RbOnduty.Size = New System.Drawing.Size(64, 18)
        Me.RbOnduty.TabIndex = 0
        Me.RbOnduty.TabStop = True
        Me.RbOnduty.Text = "On Duty"
        Me.RbOnduty.UseVisualStyleBackColor = True
        '
        'USE_CompTimeTextBox
        '
        Me.USE_CompTimeTextBox.BackColor = System.Drawing.Color.White
        Me.USE_CompTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_CompTime", True))
        Me.USE_CompTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_CompTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_CompTimeTextBox.Location = New System.Drawing.Point(135, 110)
        Me.USE_CompTimeTextBox.Name = "USE_CompTimeTextBox"
        Me.USE_CompTimeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.USE_CompTimeTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.USE_CompTimeTextBox, "Enter the amount of time that was compensated.")
        '
        'USE_UnCompTextBox
        '
        Me.USE_UnCompTextBox.AcceptsReturn = True
        Me.USE_UnCompTextBox.BackColor = System.Drawing.Color.White
        Me.USE_UnCompTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_UnCompTime", True))
        Me.USE_UnCompTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_UnCompTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_UnCompTextBox.Location = New System.Drawing.Point(135, 136)
        Me.USE_UnCompTextBox.Name = "USE_UnCompTextBox"
        Me.USE_UnCompTextBox.ReadOnly = True
        Me.USE_UnCompTextBox.Size = New System.Drawing.Size(121, 20)
        Me.USE_UnCompTextBox.TabIndex = 1
        Me.USE_UnCompTextBox.TabStop = False
        '
        'USE_DutyStatTextBox
        '
        Me.USE_DutyStatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_DutyStat", True))
        Me.USE_DutyStatTextBox.Enabled = False
        Me.USE_DutyStatTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_DutyStatTextBox.Location = New System.Drawing.Point(235, 110)
        Me.USE_DutyStatTextBox.Name = "USE_DutyStatTextBox"
        Me.USE_DutyStatTextBox.Size = New System.Drawing.Size(10, 20)
        Me.USE_DutyStatTextBox.TabIndex = 8
        Me.USE_DutyStatTextBox.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(673, 195)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Weather"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.USE_WindComboBox)
        Me.GroupBox4.Controls.Add(Me.USE_GroundCondTextBox)
        Me.GroupBox4.Controls.Add(Me.USE_Weather2TextBox)
        Me.GroupBox4.Controls.Add(Me.USE_Weather1TextBox)
        Me.GroupBox4.Controls.Add(USE_GroundCondLabel)
        Me.GroupBox4.Controls.Add(USE_WindLabel)
        Me.GroupBox4.Controls.Add(USE_TempLabel)
        Me.GroupBox4.Controls.Add(Me.USE_TempTextBox)
        Me.GroupBox4.Controls.Add(USE_Weather2Label)
        Me.GroupBox4.Controls.Add(USE_Weather1Label)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(25, 23)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(601, 140)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Weather Information"
        '
        'USE_WindComboBox
        '
        Me.USE_WindComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Wind", True))
        Me.USE_WindComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_WindComboBox.ForeColor = System.Drawing.Color.Black
        Me.USE_WindComboBox.FormattingEnabled = True
        Me.USE_WindComboBox.Items.AddRange(New Object() {"N", "S", "E", "W", "NE", "NW", "SE", "SW", "UNK", "N/A"})
        Me.USE_WindComboBox.Location = New System.Drawing.Point(155, 66)
        Me.USE_WindComboBox.Name = "USE_WindComboBox"
        Me.USE_WindComboBox.Size = New System.Drawing.Size(149, 22)
        Me.USE_WindComboBox.TabIndex = 1
        '
        'USE_GroundCondTextBox
        '
        Me.USE_GroundCondTextBox.BackColor = System.Drawing.Color.White
        Me.USE_GroundCondTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_GroundCond", True))
        Me.USE_GroundCondTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_GroundCondTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_GroundCondTextBox.Location = New System.Drawing.Point(155, 39)
        Me.USE_GroundCondTextBox.Name = "USE_GroundCondTextBox"
        Me.USE_GroundCondTextBox.ReadOnly = True
        Me.USE_GroundCondTextBox.Size = New System.Drawing.Size(149, 20)
        Me.USE_GroundCondTextBox.TabIndex = 0
        '
        'USE_Weather2TextBox
        '
        Me.USE_Weather2TextBox.BackColor = System.Drawing.Color.White
        Me.USE_Weather2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Weather2", True))
        Me.USE_Weather2TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_Weather2TextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_Weather2TextBox.Location = New System.Drawing.Point(437, 66)
        Me.USE_Weather2TextBox.Name = "USE_Weather2TextBox"
        Me.USE_Weather2TextBox.ReadOnly = True
        Me.USE_Weather2TextBox.Size = New System.Drawing.Size(147, 20)
        Me.USE_Weather2TextBox.TabIndex = 4
        '
        'USE_Weather1TextBox
        '
        Me.USE_Weather1TextBox.BackColor = System.Drawing.Color.White
        Me.USE_Weather1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Weather1", True))
        Me.USE_Weather1TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_Weather1TextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_Weather1TextBox.Location = New System.Drawing.Point(437, 39)
        Me.USE_Weather1TextBox.Name = "USE_Weather1TextBox"
        Me.USE_Weather1TextBox.ReadOnly = True
        Me.USE_Weather1TextBox.Size = New System.Drawing.Size(147, 20)
        Me.USE_Weather1TextBox.TabIndex = 3
        '
        'USE_TempTextBox
        '
        Me.USE_TempTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Temp", True))
        Me.USE_TempTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_TempTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_TempTextBox.Location = New System.Drawing.Point(155, 95)
        Me.USE_TempTextBox.Name = "USE_TempTextBox"
        Me.USE_TempTextBox.Size = New System.Drawing.Size(71, 20)
        Me.USE_TempTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.USE_TempTextBox, "Primary temperature during usage activities.")
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.SuspectsDataGridView)
        Me.TabPage7.Controls.Add(Me.Label15)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.btnUOF)
        Me.TabPage7.Controls.Add(Me.btnDeleteSusp)
        Me.TabPage7.Controls.Add(Me.btnSuspects)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(673, 195)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Subjects/ Use of Force"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'SuspectsDataGridView
        '
        Me.SuspectsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuspectsDataGridView.AutoGenerateColumns = False
        Me.SuspectsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn5})
        Me.SuspectsDataGridView.DataSource = Me.SuspectsBindingSource
        Me.SuspectsDataGridView.Location = New System.Drawing.Point(14, 77)
        Me.SuspectsDataGridView.Name = "SuspectsDataGridView"
        Me.SuspectsDataGridView.RowTemplate.Height = 24
        Me.SuspectsDataGridView.Size = New System.Drawing.Size(658, 110)
        Me.SuspectsDataGridView.TabIndex = 53
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "SUS_Type"
        Me.DataGridViewTextBoxColumn30.FillWeight = 55.0!
        Me.DataGridViewTextBoxColumn30.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SUS_Last"
        Me.DataGridViewTextBoxColumn6.FillWeight = 65.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Last"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SUS_First"
        Me.DataGridViewTextBoxColumn9.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "First"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SUS_Middle"
        Me.DataGridViewTextBoxColumn11.FillWeight = 55.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Middle"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SUS_DOB"
        Me.DataGridViewTextBoxColumn14.FillWeight = 45.0!
        Me.DataGridViewTextBoxColumn14.HeaderText = "DOB"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "SUS_City"
        Me.DataGridViewTextBoxColumn21.FillWeight = 55.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "City"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "SUS_State"
        Me.DataGridViewTextBoxColumn22.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn22.HeaderText = "State"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "SUS_Zip"
        Me.DataGridViewTextBoxColumn23.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn23.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "USE_ID"
        Me.DataGridViewTextBoxColumn25.HeaderText = "USE_ID"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SUS_ID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "SUS_ID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'SuspectsBindingSource
        '
        Me.SuspectsBindingSource.DataMember = "usagesuspects"
        Me.SuspectsBindingSource.DataSource = Me.USEMainBindingSource
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(11, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(299, 14)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "Listing of Suspects involved in the currently selected Usage."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(11, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(364, 14)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "This is where subjects for the current Usage report are entered."
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(471, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(195, 14)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "(Click to create or view Force Reports)"
        '
        'btnUOF
        '
        Me.btnUOF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUOF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUOF.ForeColor = System.Drawing.Color.Blue
        Me.btnUOF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUOF.Location = New System.Drawing.Point(503, 25)
        Me.btnUOF.Name = "btnUOF"
        Me.btnUOF.Size = New System.Drawing.Size(141, 23)
        Me.btnUOF.TabIndex = 6
        Me.btnUOF.Text = "Use of Force Report"
        Me.ToolTip1.SetToolTip(Me.btnUOF, "Add/ Edit or view K-9 Force reports")
        Me.btnUOF.UseVisualStyleBackColor = True
        '
        'btnDeleteSusp
        '
        Me.btnDeleteSusp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteSusp.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteSusp.Image = CType(resources.GetObject("btnDeleteSusp.Image"), System.Drawing.Image)
        Me.btnDeleteSusp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteSusp.Location = New System.Drawing.Point(153, 25)
        Me.btnDeleteSusp.Name = "btnDeleteSusp"
        Me.btnDeleteSusp.Size = New System.Drawing.Size(117, 23)
        Me.btnDeleteSusp.TabIndex = 5
        Me.btnDeleteSusp.Text = "Delete Suspect"
        Me.btnDeleteSusp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnDeleteSusp, "Delete selected suspect.")
        Me.btnDeleteSusp.UseVisualStyleBackColor = True
        '
        'btnSuspects
        '
        Me.btnSuspects.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuspects.ForeColor = System.Drawing.Color.Blue
        Me.btnSuspects.Image = CType(resources.GetObject("btnSuspects.Image"), System.Drawing.Image)
        Me.btnSuspects.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSuspects.Location = New System.Drawing.Point(14, 25)
        Me.btnSuspects.Name = "btnSuspects"
        Me.btnSuspects.Size = New System.Drawing.Size(133, 23)
        Me.btnSuspects.TabIndex = 4
        Me.btnSuspects.Text = "Edit/ Add Suspects"
        Me.btnSuspects.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnSuspects, "Edit, add or delete suspects.")
        Me.btnSuspects.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.VehiclesDataGridView)
        Me.TabPage8.Controls.Add(Me.Label16)
        Me.TabPage8.Controls.Add(Me.Label11)
        Me.TabPage8.Controls.Add(Me.btnDeleteVeh)
        Me.TabPage8.Controls.Add(Me.btnEditVehicle)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(673, 195)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Vehicles"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'VehiclesDataGridView
        '
        Me.VehiclesDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VehiclesDataGridView.AutoGenerateColumns = False
        Me.VehiclesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.VehiclesDataGridView.DataSource = Me.VehiclesBindingSource
        Me.VehiclesDataGridView.Location = New System.Drawing.Point(15, 73)
        Me.VehiclesDataGridView.Name = "VehiclesDataGridView"
        Me.VehiclesDataGridView.RowTemplate.Height = 24
        Me.VehiclesDataGridView.Size = New System.Drawing.Size(655, 109)
        Me.VehiclesDataGridView.TabIndex = 53
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "VEH_LICnum"
        Me.DataGridViewTextBoxColumn20.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn20.HeaderText = "Lic. #"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "VEH_LICstate"
        Me.DataGridViewTextBoxColumn24.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn24.HeaderText = "Lic. ST"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "VEH_Year"
        Me.DataGridViewTextBoxColumn28.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn28.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "VEH_Make"
        Me.DataGridViewTextBoxColumn29.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn29.HeaderText = "Make"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "VEH_Model"
        Me.DataGridViewTextBoxColumn31.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn31.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "VEH_Owner"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Owner"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "VEH_ID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "VEH_ID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "USE_ID"
        Me.DataGridViewTextBoxColumn17.HeaderText = "USE_ID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'VehiclesBindingSource
        '
        Me.VehiclesBindingSource.DataMember = "usagevehicles"
        Me.VehiclesBindingSource.DataSource = Me.USEMainBindingSource
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(12, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(295, 14)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "Listing of Vehicles involved in the currently selected Usage."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(12, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(362, 14)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "This is where vehicles for the current Usage report are entered."
        '
        'btnDeleteVeh
        '
        Me.btnDeleteVeh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteVeh.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteVeh.Image = CType(resources.GetObject("btnDeleteVeh.Image"), System.Drawing.Image)
        Me.btnDeleteVeh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteVeh.Location = New System.Drawing.Point(158, 22)
        Me.btnDeleteVeh.Name = "btnDeleteVeh"
        Me.btnDeleteVeh.Size = New System.Drawing.Size(120, 23)
        Me.btnDeleteVeh.TabIndex = 7
        Me.btnDeleteVeh.Text = "Delete Vehicle"
        Me.btnDeleteVeh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnDeleteVeh, "Delete selected vehicle.")
        Me.btnDeleteVeh.UseVisualStyleBackColor = True
        '
        'btnEditVehicle
        '
        Me.btnEditVehicle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditVehicle.ForeColor = System.Drawing.Color.Blue
        Me.btnEditVehicle.Image = CType(resources.GetObject("btnEditVehicle.Image"), System.Drawing.Image)
        Me.btnEditVehicle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEditVehicle.Location = New System.Drawing.Point(15, 22)
        Me.btnEditVehicle.Name = "btnEditVehicle"
        Me.btnEditVehicle.Size = New System.Drawing.Size(137, 23)
        Me.btnEditVehicle.TabIndex = 6
        Me.btnEditVehicle.Text = "Edit/ Add Vehicles"
        Me.btnEditVehicle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnEditVehicle, "Edit, add or delete vehicles.")
        Me.btnEditVehicle.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.AlphaGradientPanel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(673, 195)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Narrative"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AlphaGradientPanel1
        '
        Me.AlphaGradientPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlphaGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel1.Border = True
        Me.AlphaGradientPanel1.BorderColor = System.Drawing.Color.DarkGray
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha8)
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha9)
        Me.AlphaGradientPanel1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel1.Controls.Add(Me.AlphaGradientPanel3)
        Me.AlphaGradientPanel1.Controls.Add(Me.USE_NarrativeTextBox)
        Me.AlphaGradientPanel1.CornerRadius = 20
        Me.AlphaGradientPanel1.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel1.Gradient = True
        Me.AlphaGradientPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel1.GradientOffset = 1.0!
        Me.AlphaGradientPanel1.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel1.Grayscale = False
        Me.AlphaGradientPanel1.Image = Nothing
        Me.AlphaGradientPanel1.ImageAlpha = 75
        Me.AlphaGradientPanel1.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel1.ImagePosition = BlueActivity.Controls.ImagePosition.Stretch
        Me.AlphaGradientPanel1.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel1.Location = New System.Drawing.Point(28, 12)
        Me.AlphaGradientPanel1.Name = "AlphaGradientPanel1"
        Me.AlphaGradientPanel1.Rounded = True
        Me.AlphaGradientPanel1.Size = New System.Drawing.Size(633, 175)
        Me.AlphaGradientPanel1.TabIndex = 2
        '
        'ColorWithAlpha8
        '
        Me.ColorWithAlpha8.Alpha = 255
        Me.ColorWithAlpha8.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha8.Parent = Me.AlphaGradientPanel1
        '
        'ColorWithAlpha9
        '
        Me.ColorWithAlpha9.Alpha = 255
        Me.ColorWithAlpha9.Color = System.Drawing.Color.White
        Me.ColorWithAlpha9.Parent = Me.AlphaGradientPanel1
        '
        'AlphaGradientPanel3
        '
        Me.AlphaGradientPanel3.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel3.Border = False
        Me.AlphaGradientPanel3.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha10)
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha11)
        Me.AlphaGradientPanel3.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel3.Controls.Add(Me.btnClipBoard)
        Me.AlphaGradientPanel3.Controls.Add(Me.btnGrammerCheck)
        Me.AlphaGradientPanel3.Controls.Add(Me.btnSpellChecker)
        Me.AlphaGradientPanel3.Controls.Add(Me.Label3)
        Me.AlphaGradientPanel3.CornerRadius = 20
        Me.AlphaGradientPanel3.Corners = CType(3, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.AlphaGradientPanel3.Gradient = True
        Me.AlphaGradientPanel3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel3.GradientOffset = 1.0!
        Me.AlphaGradientPanel3.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel3.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel3.Grayscale = False
        Me.AlphaGradientPanel3.Image = Nothing
        Me.AlphaGradientPanel3.ImageAlpha = 75
        Me.AlphaGradientPanel3.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel3.ImagePosition = BlueActivity.Controls.ImagePosition.Stretch
        Me.AlphaGradientPanel3.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel3.Location = New System.Drawing.Point(0, 0)
        Me.AlphaGradientPanel3.Name = "AlphaGradientPanel3"
        Me.AlphaGradientPanel3.Rounded = True
        Me.AlphaGradientPanel3.Size = New System.Drawing.Size(633, 30)
        Me.AlphaGradientPanel3.TabIndex = 2
        '
        'ColorWithAlpha10
        '
        Me.ColorWithAlpha10.Alpha = 255
        Me.ColorWithAlpha10.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha10.Parent = Me.AlphaGradientPanel3
        '
        'ColorWithAlpha11
        '
        Me.ColorWithAlpha11.Alpha = 255
        Me.ColorWithAlpha11.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha11.Parent = Me.AlphaGradientPanel3
        '
        'btnClipBoard
        '
        Me.btnClipBoard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClipBoard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClipBoard.ForeColor = System.Drawing.Color.Blue
        Me.btnClipBoard.Image = My.Resources.Resources.notes_16
        Me.btnClipBoard.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClipBoard.Location = New System.Drawing.Point(316, 2)
        Me.btnClipBoard.Name = "btnClipBoard"
        Me.btnClipBoard.Size = New System.Drawing.Size(130, 23)
        Me.btnClipBoard.TabIndex = 5
        Me.btnClipBoard.Text = "Copy to Clipboard"
        Me.btnClipBoard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClipBoard.UseVisualStyleBackColor = True
        '
        'btnGrammerCheck
        '
        Me.btnGrammerCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrammerCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrammerCheck.ForeColor = System.Drawing.Color.Blue
        Me.btnGrammerCheck.Image = CType(resources.GetObject("btnGrammerCheck.Image"), System.Drawing.Image)
        Me.btnGrammerCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrammerCheck.Location = New System.Drawing.Point(532, 2)
        Me.btnGrammerCheck.Name = "btnGrammerCheck"
        Me.btnGrammerCheck.Size = New System.Drawing.Size(82, 23)
        Me.btnGrammerCheck.TabIndex = 4
        Me.btnGrammerCheck.Text = "Grammar"
        Me.btnGrammerCheck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnGrammerCheck, "Check the grammer of your narrative. (Requires that you have Word installed.)")
        Me.btnGrammerCheck.UseVisualStyleBackColor = True
        '
        'btnSpellChecker
        '
        Me.btnSpellChecker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSpellChecker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpellChecker.ForeColor = System.Drawing.Color.Blue
        Me.btnSpellChecker.Image = CType(resources.GetObject("btnSpellChecker.Image"), System.Drawing.Image)
        Me.btnSpellChecker.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpellChecker.Location = New System.Drawing.Point(452, 2)
        Me.btnSpellChecker.Name = "btnSpellChecker"
        Me.btnSpellChecker.Size = New System.Drawing.Size(75, 23)
        Me.btnSpellChecker.TabIndex = 3
        Me.btnSpellChecker.Text = "Spelling"
        Me.btnSpellChecker.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnSpellChecker, "Check the spelling of your narrative. (Requires that you have Word installed.)")
        Me.btnSpellChecker.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(12, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Usage Narrative"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'USE_NarrativeTextBox
        '
        Me.USE_NarrativeTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.USE_NarrativeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USEMainBindingSource, "USE_Narrative", True))
        Me.USE_NarrativeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_NarrativeTextBox.ForeColor = System.Drawing.Color.Black
        Me.USE_NarrativeTextBox.Location = New System.Drawing.Point(15, 47)
        Me.USE_NarrativeTextBox.Multiline = True
        Me.USE_NarrativeTextBox.Name = "USE_NarrativeTextBox"
        Me.USE_NarrativeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.USE_NarrativeTextBox.Size = New System.Drawing.Size(599, 107)
        Me.USE_NarrativeTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.USE_NarrativeTextBox, "Enter a detailed narrative of the usage events here.")
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(700, 22)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "K-9 Usage Records"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsageactsDataGridView
        '
        Me.UsageactsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UsageactsDataGridView.AutoGenerateColumns = False
        Me.UsageactsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.UsageactsDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.UsageactsDataGridView.DataSource = Me.UsageactsBindingSource
        Me.UsageactsDataGridView.Location = New System.Drawing.Point(1, 19)
        Me.UsageactsDataGridView.Name = "UsageactsDataGridView"
        Me.UsageactsDataGridView.RowTemplate.Height = 24
        Me.UsageactsDataGridView.Size = New System.Drawing.Size(697, 163)
        Me.UsageactsDataGridView.TabIndex = 53
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "UseAct_Amount"
        Me.DataGridViewTextBoxColumn15.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn15.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 10
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "UseAct_Type"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "UseAct_FindType"
        Me.DataGridViewTextBoxColumn13.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Find Type"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "UseAct_Notes"
        Me.DataGridViewTextBoxColumn4.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UseAct_Wgt"
        Me.DataGridViewTextBoxColumn7.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Wgt"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "UseAct_WgtUnit"
        Me.DataGridViewTextBoxColumn8.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Wgt Unit"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "UseAct_Value"
        Me.DataGridViewTextBoxColumn10.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "UseAct_LocType"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Loc Type"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "UseAct_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "UseAct_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "USE_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "USE_ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDeleteUseAct, Me.ViwActivityRecordsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(237, 48)
        '
        'mnuDeleteUseAct
        '
        Me.mnuDeleteUseAct.Name = "mnuDeleteUseAct"
        Me.mnuDeleteUseAct.Size = New System.Drawing.Size(236, 22)
        Me.mnuDeleteUseAct.Text = "Delete Selected Activity Record"
        '
        'ViwActivityRecordsToolStripMenuItem
        '
        Me.ViwActivityRecordsToolStripMenuItem.Name = "ViwActivityRecordsToolStripMenuItem"
        Me.ViwActivityRecordsToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ViwActivityRecordsToolStripMenuItem.Text = "View Activity Records"
        '
        'UsageactsBindingSource
        '
        Me.UsageactsBindingSource.DataMember = "usageusageacts"
        Me.UsageactsBindingSource.DataSource = Me.USEMainBindingSource
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(363, 14)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "Listing of Usage Activities performed during the currently selected Usage."
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ReportDataSource1.Name = "DsTngReport_UsageReportData"
        ReportDataSource1.Value = Me.UsageReportDataBindingSource
        ReportDataSource2.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource2.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUsage.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(700, 148)
        Me.ReportViewer1.TabIndex = 52
        Me.ReportViewer1.Visible = False
        '
        'ColorWithAlpha4
        '
        Me.ColorWithAlpha4.Alpha = 255
        Me.ColorWithAlpha4.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha4.Parent = Nothing
        '
        'ColorWithAlpha5
        '
        Me.ColorWithAlpha5.Alpha = 255
        Me.ColorWithAlpha5.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha5.Parent = Nothing
        '
        'ColorWithAlpha7
        '
        Me.ColorWithAlpha7.Alpha = 255
        Me.ColorWithAlpha7.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha7.Parent = Nothing
        '
        'ColorWithAlpha6
        '
        Me.ColorWithAlpha6.Alpha = 255
        Me.ColorWithAlpha6.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha6.Parent = Nothing
        '
        'UsageBindingNavigator
        '
        Me.UsageBindingNavigator.AddNewItem = Nothing
        Me.UsageBindingNavigator.BindingSource = Me.USEMainBindingSource
        Me.UsageBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UsageBindingNavigator.DeleteItem = Nothing
        Me.UsageBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.ToolStripSeparator2, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddUsage, Me.BindingNavigatorSeparator1, Me.UsageBindingNavigatorSaveItem, Me.BindingNavigatorSeparator, Me.btnDeleteUsage, Me.BindingNavigatorSeparator2, Me.btnPictures, Me.ToolStripSeparator1, Me.btnReport})
        Me.UsageBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UsageBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UsageBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UsageBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UsageBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UsageBindingNavigator.Name = "UsageBindingNavigator"
        Me.UsageBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UsageBindingNavigator.Size = New System.Drawing.Size(700, 25)
        Me.UsageBindingNavigator.TabIndex = 1
        Me.UsageBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'btnAddUsage
        '
        Me.btnAddUsage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddUsage.ForeColor = System.Drawing.Color.Blue
        Me.btnAddUsage.Image = CType(resources.GetObject("btnAddUsage.Image"), System.Drawing.Image)
        Me.btnAddUsage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddUsage.Name = "btnAddUsage"
        Me.btnAddUsage.Size = New System.Drawing.Size(95, 22)
        Me.btnAddUsage.Text = "New Record"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'UsageBindingNavigatorSaveItem
        '
        Me.UsageBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsageBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.UsageBindingNavigatorSaveItem.Image = CType(resources.GetObject("UsageBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UsageBindingNavigatorSaveItem.Name = "UsageBindingNavigatorSaveItem"
        Me.UsageBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.UsageBindingNavigatorSaveItem.Text = "Save"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteUsage
        '
        Me.btnDeleteUsage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteUsage.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteUsage.Image = CType(resources.GetObject("btnDeleteUsage.Image"), System.Drawing.Image)
        Me.btnDeleteUsage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteUsage.Name = "btnDeleteUsage"
        Me.btnDeleteUsage.Size = New System.Drawing.Size(63, 22)
        Me.btnDeleteUsage.Text = "Delete"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnPictures
        '
        Me.btnPictures.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPictures.ForeColor = System.Drawing.Color.Blue
        Me.btnPictures.Image = My.Resources.Resources.AttachmentHS
        Me.btnPictures.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPictures.Name = "btnPictures"
        Me.btnPictures.Size = New System.Drawing.Size(54, 22)
        Me.btnPictures.Text = "Files"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnReport
        '
        Me.btnReport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.Blue
        Me.btnReport.Image = CType(resources.GetObject("btnReport.Image"), System.Drawing.Image)
        Me.btnReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(93, 22)
        Me.btnReport.Text = "View Report"
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorWithAlpha1.Parent = Nothing
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = 255
        Me.ColorWithAlpha2.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha2.Parent = Nothing
        '
        'ColorWithAlpha3
        '
        Me.ColorWithAlpha3.Alpha = 255
        Me.ColorWithAlpha3.Color = System.Drawing.Color.White
        Me.ColorWithAlpha3.Parent = Nothing
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'USEMainTableAdapter
        '
        Me.USEMainTableAdapter.ClearBeforeFill = True
        '
        'VehiclesTableAdapter
        '
        Me.VehiclesTableAdapter.ClearBeforeFill = True
        '
        'SuspectsTableAdapter
        '
        Me.SuspectsTableAdapter.ClearBeforeFill = True
        '
        'UsageactsTableAdapter
        '
        Me.UsageactsTableAdapter.ClearBeforeFill = True
        '
        'UsageReportDataTableAdapter
        '
        Me.UsageReportDataTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'UseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(700, 429)
        Me.ControlBox = False
        Me.Controls.Add(Me.UsageBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "UseForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "K-9 Use Reports"
        CType(Me.UsageReportDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.USEMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.SuspectsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuspectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.VehiclesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.AlphaGradientPanel1.ResumeLayout(False)
        Me.AlphaGradientPanel1.PerformLayout()
        Me.AlphaGradientPanel3.ResumeLayout(False)
        CType(Me.UsageactsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.UsageactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsageBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UsageBindingNavigator.ResumeLayout(False)
        Me.UsageBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
