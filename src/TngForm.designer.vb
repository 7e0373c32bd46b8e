Partial Class TngForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim reportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TngForm))
        Dim TNG_K9Label As System.Windows.Forms.Label
        Dim TNG_HandlerLabel As System.Windows.Forms.Label
        Dim TNG_LocationLabel As System.Windows.Forms.Label
        Dim TNG_CityLabel As System.Windows.Forms.Label
        Dim TNG_DistrictLabel As System.Windows.Forms.Label
        Dim TNG_HandlerTrainingLabel As System.Windows.Forms.Label
        Dim TNG_TypeLabel As System.Windows.Forms.Label
        Dim TNG_AgyNumberLabel As System.Windows.Forms.Label
        Dim TNG_StartMilesLabel As System.Windows.Forms.Label
        Dim TNG_EndMilesLabel As System.Windows.Forms.Label
        Dim TNG_TotalMilesLabel As System.Windows.Forms.Label
        Dim TNG_CompTimeLabel As System.Windows.Forms.Label
        Dim TNG_NonCompLabel As System.Windows.Forms.Label
        Dim TNG_ClassNameLabel As System.Windows.Forms.Label
        Dim TNG_ClassinfoLabel As System.Windows.Forms.Label
        Dim TNG_ClassToResumeLabel As System.Windows.Forms.Label
        Dim TNG_SummaryLabel As System.Windows.Forms.Label
        Dim TNG_Weather2Label As System.Windows.Forms.Label
        Dim TNG_TempLabel As System.Windows.Forms.Label
        Dim TNG_Weather1Label As System.Windows.Forms.Label
        Dim TNG_WindDirLabel As System.Windows.Forms.Label
        Dim TNG_GroundCondLabel As System.Windows.Forms.Label
        Dim TNG_TotalTimeLabel As System.Windows.Forms.Label
        Dim TNG_DateLabel As System.Windows.Forms.Label
        Dim TNG_FinishLabel As System.Windows.Forms.Label
        Dim TNG_StartLabel As System.Windows.Forms.Label
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTngReport = New WELDEFEN.DsTngReport
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label14 = New System.Windows.Forms.Label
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
        Me.btnTngDate = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnCtimeCal = New System.Windows.Forms.Button
        Me.btnAtimeCal = New System.Windows.Forms.Button
        Me.TNG_DateTextBox = New System.Windows.Forms.TextBox
        Me.TrainingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.TNG_TotalTimeTextBox = New System.Windows.Forms.TextBox
        Me.TNG_FinishTextBox = New System.Windows.Forms.TextBox
        Me.TNG_StartTextBox = New System.Windows.Forms.TextBox
        Me.TNG_DistrictTextBox = New System.Windows.Forms.TextBox
        Me.TNG_K9TextBox = New System.Windows.Forms.TextBox
        Me.TNG_HandlerTextBox = New System.Windows.Forms.TextBox
        Me.TNG_TypeTextBox = New System.Windows.Forms.TextBox
        Me.btnAutoNumber = New System.Windows.Forms.Button
        Me.TNG_SummaryTextBox = New System.Windows.Forms.TextBox
        Me.TNG_HandlerTrainingCheckBox = New System.Windows.Forms.CheckBox
        Me.TNG_AgyNumberTextBox = New System.Windows.Forms.TextBox
        Me.TNG_ActPresentCheckBox = New System.Windows.Forms.CheckBox
        Me.TNG_IDTextBox = New System.Windows.Forms.TextBox
        Me.cboLocation = New System.Windows.Forms.ComboBox
        Me.TNG_CityComboBox = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnNewAct = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TNG_ClassNameTextBox = New System.Windows.Forms.TextBox
        Me.TNG_ClassinfoTextBox = New System.Windows.Forms.TextBox
        Me.TNG_ClassToResumeCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RbOffNonComp = New System.Windows.Forms.RadioButton
        Me.RbOffComp = New System.Windows.Forms.RadioButton
        Me.RbOnduty = New System.Windows.Forms.RadioButton
        Me.TNG_CompTimeTextBox = New System.Windows.Forms.TextBox
        Me.TNG_NonCompTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TNG_StartMilesTextBox = New System.Windows.Forms.TextBox
        Me.TNG_TotalMilesTextBox = New System.Windows.Forms.TextBox
        Me.TNG_EndMilesTextBox = New System.Windows.Forms.TextBox
        Me.TNG_DutyStatTextBox = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.AlphaGradientPanel2 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha3 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha4 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel3 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha5 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha6 = New BlueActivity.Controls.ColorWithAlpha
        Me.btnClipBoard = New System.Windows.Forms.Button
        Me.btnGrammerCheck = New System.Windows.Forms.Button
        Me.btnSpellChecker = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.TNG_HandlerCommentsTextBox = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TNG_Weather2TextBox = New System.Windows.Forms.TextBox
        Me.TNG_Weather1TextBox = New System.Windows.Forms.TextBox
        Me.TNG_GroundCondTextBox = New System.Windows.Forms.TextBox
        Me.TNG_WindDirComboBox = New System.Windows.Forms.ComboBox
        Me.TNG_TempTextBox = New System.Windows.Forms.TextBox
        Me.TrainingactsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TngAct_Performance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuDeleteAct = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewActivityRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.TrainingBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnAddTng = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TrainingBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteTng = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnPictures = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnTngReport = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DataTable1TableAdapter = New WELDEFEN.DsTngReportTableAdapters.DataTable1TableAdapter
        Me.TrainingTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.trainingTableAdapter
        Me.TrainingactsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.trainingactsTableAdapter
        TNG_K9Label = New System.Windows.Forms.Label
        TNG_HandlerLabel = New System.Windows.Forms.Label
        TNG_LocationLabel = New System.Windows.Forms.Label
        TNG_CityLabel = New System.Windows.Forms.Label
        TNG_DistrictLabel = New System.Windows.Forms.Label
        TNG_HandlerTrainingLabel = New System.Windows.Forms.Label
        TNG_TypeLabel = New System.Windows.Forms.Label
        TNG_AgyNumberLabel = New System.Windows.Forms.Label
        TNG_StartMilesLabel = New System.Windows.Forms.Label
        TNG_EndMilesLabel = New System.Windows.Forms.Label
        TNG_TotalMilesLabel = New System.Windows.Forms.Label
        TNG_CompTimeLabel = New System.Windows.Forms.Label
        TNG_NonCompLabel = New System.Windows.Forms.Label
        TNG_ClassNameLabel = New System.Windows.Forms.Label
        TNG_ClassinfoLabel = New System.Windows.Forms.Label
        TNG_ClassToResumeLabel = New System.Windows.Forms.Label
        TNG_SummaryLabel = New System.Windows.Forms.Label
        TNG_Weather2Label = New System.Windows.Forms.Label
        TNG_TempLabel = New System.Windows.Forms.Label
        TNG_Weather1Label = New System.Windows.Forms.Label
        TNG_WindDirLabel = New System.Windows.Forms.Label
        TNG_GroundCondLabel = New System.Windows.Forms.Label
        TNG_TotalTimeLabel = New System.Windows.Forms.Label
        TNG_DateLabel = New System.Windows.Forms.Label
        TNG_FinishLabel = New System.Windows.Forms.Label
        TNG_StartLabel = New System.Windows.Forms.Label
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.AlphaGradientPanel2, System.Windows.Forms.Control).SuspendLayout()
        CType(Me.AlphaGradientPanel3, System.Windows.Forms.Control).SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrainingactsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.TrainingactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrainingBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TNG_HandlerLabel
        '
        TNG_HandlerLabel.AutoSize = True
        TNG_HandlerLabel.BackColor = System.Drawing.Color.Transparent
        TNG_HandlerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_HandlerLabel.ForeColor = System.Drawing.Color.Black
        TNG_HandlerLabel.Location = New System.Drawing.Point(245, 60)
        TNG_HandlerLabel.Name = "TNG_HandlerLabel"
        TNG_HandlerLabel.Size = New System.Drawing.Size(91, 14)
        TNG_HandlerLabel.TabIndex = 10
        TNG_HandlerLabel.Text = "Handler/ Trainer *"
        '
        'TNG_K9Label
        '
        TNG_K9Label.AutoSize = True
        TNG_K9Label.BackColor = System.Drawing.Color.Transparent
        TNG_K9Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_K9Label.ForeColor = System.Drawing.Color.Black
        TNG_K9Label.Location = New System.Drawing.Point(492, 60)
        TNG_K9Label.Name = "TNG_K9Label"
        TNG_K9Label.Size = New System.Drawing.Size(31, 14)
        TNG_K9Label.TabIndex = 12
        TNG_K9Label.Text = "K-9 *"
        '
        'TNG_LocationLabel
        '
        TNG_LocationLabel.AutoSize = True
        TNG_LocationLabel.BackColor = System.Drawing.Color.Transparent
        TNG_LocationLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_LocationLabel.ForeColor = System.Drawing.Color.Black
        TNG_LocationLabel.Location = New System.Drawing.Point(288, 88)
        TNG_LocationLabel.Name = "TNG_LocationLabel"
        TNG_LocationLabel.Size = New System.Drawing.Size(48, 14)
        TNG_LocationLabel.TabIndex = 14
        TNG_LocationLabel.Text = "Location"
        '
        'TNG_CityLabel
        '
        TNG_CityLabel.AutoSize = True
        TNG_CityLabel.BackColor = System.Drawing.Color.Transparent
        TNG_CityLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_CityLabel.ForeColor = System.Drawing.Color.Black
        TNG_CityLabel.Location = New System.Drawing.Point(311, 114)
        TNG_CityLabel.Name = "TNG_CityLabel"
        TNG_CityLabel.Size = New System.Drawing.Size(25, 14)
        TNG_CityLabel.TabIndex = 16
        TNG_CityLabel.Text = "City"
        '
        'TNG_DistrictLabel
        '
        TNG_DistrictLabel.AutoSize = True
        TNG_DistrictLabel.BackColor = System.Drawing.Color.Transparent
        TNG_DistrictLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_DistrictLabel.ForeColor = System.Drawing.Color.Black
        TNG_DistrictLabel.Location = New System.Drawing.Point(289, 146)
        TNG_DistrictLabel.Name = "TNG_DistrictLabel"
        TNG_DistrictLabel.Size = New System.Drawing.Size(47, 14)
        TNG_DistrictLabel.TabIndex = 18
        TNG_DistrictLabel.Text = "District *"
        '
        'TNG_HandlerTrainingLabel
        '
        TNG_HandlerTrainingLabel.AutoSize = True
        TNG_HandlerTrainingLabel.BackColor = System.Drawing.Color.Transparent
        TNG_HandlerTrainingLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_HandlerTrainingLabel.ForeColor = System.Drawing.Color.Black
        TNG_HandlerTrainingLabel.Location = New System.Drawing.Point(519, 166)
        TNG_HandlerTrainingLabel.Name = "TNG_HandlerTrainingLabel"
        TNG_HandlerTrainingLabel.Size = New System.Drawing.Size(0, 14)
        TNG_HandlerTrainingLabel.TabIndex = 46
        '
        'TNG_TypeLabel
        '
        TNG_TypeLabel.AutoSize = True
        TNG_TypeLabel.BackColor = System.Drawing.Color.Transparent
        TNG_TypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_TypeLabel.ForeColor = System.Drawing.Color.Black
        TNG_TypeLabel.Location = New System.Drawing.Point(274, 29)
        TNG_TypeLabel.Name = "TNG_TypeLabel"
        TNG_TypeLabel.Size = New System.Drawing.Size(62, 14)
        TNG_TypeLabel.TabIndex = 48
        TNG_TypeLabel.Text = "Tng. Type *"
        '
        'TNG_AgyNumberLabel
        '
        TNG_AgyNumberLabel.AutoSize = True
        TNG_AgyNumberLabel.BackColor = System.Drawing.Color.Transparent
        TNG_AgyNumberLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_AgyNumberLabel.ForeColor = System.Drawing.Color.Black
        TNG_AgyNumberLabel.Location = New System.Drawing.Point(5, 18)
        TNG_AgyNumberLabel.Name = "TNG_AgyNumberLabel"
        TNG_AgyNumberLabel.Size = New System.Drawing.Size(36, 14)
        TNG_AgyNumberLabel.TabIndex = 62
        TNG_AgyNumberLabel.Text = "Ref. #"
        '
        'TNG_StartMilesLabel
        '
        TNG_StartMilesLabel.AutoSize = True
        TNG_StartMilesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_StartMilesLabel.ForeColor = System.Drawing.Color.Black
        TNG_StartMilesLabel.Location = New System.Drawing.Point(5, 25)
        TNG_StartMilesLabel.Name = "TNG_StartMilesLabel"
        TNG_StartMilesLabel.Size = New System.Drawing.Size(71, 14)
        TNG_StartMilesLabel.TabIndex = 34
        TNG_StartMilesLabel.Text = "Starting miles"
        '
        'TNG_EndMilesLabel
        '
        TNG_EndMilesLabel.AutoSize = True
        TNG_EndMilesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_EndMilesLabel.ForeColor = System.Drawing.Color.Black
        TNG_EndMilesLabel.Location = New System.Drawing.Point(10, 51)
        TNG_EndMilesLabel.Name = "TNG_EndMilesLabel"
        TNG_EndMilesLabel.Size = New System.Drawing.Size(66, 14)
        TNG_EndMilesLabel.TabIndex = 36
        TNG_EndMilesLabel.Text = "Ending miles"
        '
        'TNG_TotalMilesLabel
        '
        TNG_TotalMilesLabel.AutoSize = True
        TNG_TotalMilesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_TotalMilesLabel.ForeColor = System.Drawing.Color.Black
        TNG_TotalMilesLabel.Location = New System.Drawing.Point(22, 77)
        TNG_TotalMilesLabel.Name = "TNG_TotalMilesLabel"
        TNG_TotalMilesLabel.Size = New System.Drawing.Size(57, 14)
        TNG_TotalMilesLabel.TabIndex = 38
        TNG_TotalMilesLabel.Text = "Total miles"
        '
        'TNG_CompTimeLabel
        '
        TNG_CompTimeLabel.AutoSize = True
        TNG_CompTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_CompTimeLabel.ForeColor = System.Drawing.Color.Black
        TNG_CompTimeLabel.Location = New System.Drawing.Point(25, 116)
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
        TNG_NonCompLabel.Location = New System.Drawing.Point(11, 142)
        TNG_NonCompLabel.Name = "TNG_NonCompLabel"
        TNG_NonCompLabel.Size = New System.Drawing.Size(110, 14)
        TNG_NonCompLabel.TabIndex = 60
        TNG_NonCompLabel.Text = "Uncompensated Time"
        '
        'TNG_ClassNameLabel
        '
        TNG_ClassNameLabel.AutoSize = True
        TNG_ClassNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_ClassNameLabel.Location = New System.Drawing.Point(41, 54)
        TNG_ClassNameLabel.Name = "TNG_ClassNameLabel"
        TNG_ClassNameLabel.Size = New System.Drawing.Size(64, 14)
        TNG_ClassNameLabel.TabIndex = 62
        TNG_ClassNameLabel.Text = "Class Name"
        '
        'TNG_ClassinfoLabel
        '
        TNG_ClassinfoLabel.AutoSize = True
        TNG_ClassinfoLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_ClassinfoLabel.Location = New System.Drawing.Point(7, 80)
        TNG_ClassinfoLabel.Name = "TNG_ClassinfoLabel"
        TNG_ClassinfoLabel.Size = New System.Drawing.Size(90, 14)
        TNG_ClassinfoLabel.TabIndex = 64
        TNG_ClassinfoLabel.Text = "Class information"
        '
        'TNG_ClassToResumeLabel
        '
        TNG_ClassToResumeLabel.AutoSize = True
        TNG_ClassToResumeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_ClassToResumeLabel.Location = New System.Drawing.Point(485, 25)
        TNG_ClassToResumeLabel.Name = "TNG_ClassToResumeLabel"
        TNG_ClassToResumeLabel.Size = New System.Drawing.Size(83, 14)
        TNG_ClassToResumeLabel.TabIndex = 66
        TNG_ClassToResumeLabel.Text = "Sent to Resume"
        TNG_ClassToResumeLabel.Visible = False
        '
        'TNG_SummaryLabel
        '
        TNG_SummaryLabel.AutoSize = True
        TNG_SummaryLabel.BackColor = System.Drawing.Color.Transparent
        TNG_SummaryLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_SummaryLabel.ForeColor = System.Drawing.Color.Blue
        TNG_SummaryLabel.Location = New System.Drawing.Point(27, 173)
        TNG_SummaryLabel.Name = "TNG_SummaryLabel"
        TNG_SummaryLabel.Size = New System.Drawing.Size(266, 14)
        TNG_SummaryLabel.TabIndex = 66
        TNG_SummaryLabel.Text = "Basic explanation of training (Simple Summary)"
        '
        'TNG_Weather2Label
        '
        TNG_Weather2Label.AutoSize = True
        TNG_Weather2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_Weather2Label.ForeColor = System.Drawing.Color.Black
        TNG_Weather2Label.Location = New System.Drawing.Point(296, 71)
        TNG_Weather2Label.Name = "TNG_Weather2Label"
        TNG_Weather2Label.Size = New System.Drawing.Size(116, 14)
        TNG_Weather2Label.TabIndex = 48
        TNG_Weather2Label.Text = "Weather condition #2 *"
        '
        'TNG_TempLabel
        '
        TNG_TempLabel.AutoSize = True
        TNG_TempLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_TempLabel.ForeColor = System.Drawing.Color.Black
        TNG_TempLabel.Location = New System.Drawing.Point(22, 99)
        TNG_TempLabel.Name = "TNG_TempLabel"
        TNG_TempLabel.Size = New System.Drawing.Size(80, 14)
        TNG_TempLabel.TabIndex = 50
        TNG_TempLabel.Text = "Temperature F."
        '
        'TNG_Weather1Label
        '
        TNG_Weather1Label.AutoSize = True
        TNG_Weather1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_Weather1Label.ForeColor = System.Drawing.Color.Black
        TNG_Weather1Label.Location = New System.Drawing.Point(296, 43)
        TNG_Weather1Label.Name = "TNG_Weather1Label"
        TNG_Weather1Label.Size = New System.Drawing.Size(116, 14)
        TNG_Weather1Label.TabIndex = 46
        TNG_Weather1Label.Text = "Weather condition #1 *"
        '
        'TNG_WindDirLabel
        '
        TNG_WindDirLabel.AutoSize = True
        TNG_WindDirLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_WindDirLabel.ForeColor = System.Drawing.Color.Black
        TNG_WindDirLabel.Location = New System.Drawing.Point(22, 71)
        TNG_WindDirLabel.Name = "TNG_WindDirLabel"
        TNG_WindDirLabel.Size = New System.Drawing.Size(75, 14)
        TNG_WindDirLabel.TabIndex = 52
        TNG_WindDirLabel.Text = "Wind direction"
        '
        'TNG_GroundCondLabel
        '
        TNG_GroundCondLabel.AutoSize = True
        TNG_GroundCondLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_GroundCondLabel.ForeColor = System.Drawing.Color.Black
        TNG_GroundCondLabel.Location = New System.Drawing.Point(12, 43)
        TNG_GroundCondLabel.Name = "TNG_GroundCondLabel"
        TNG_GroundCondLabel.Size = New System.Drawing.Size(89, 14)
        TNG_GroundCondLabel.TabIndex = 44
        TNG_GroundCondLabel.Text = "Ground condition"
        '
        'TNG_TotalTimeLabel
        '
        TNG_TotalTimeLabel.AutoSize = True
        TNG_TotalTimeLabel.BackColor = System.Drawing.Color.Transparent
        TNG_TotalTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_TotalTimeLabel.ForeColor = System.Drawing.Color.Black
        TNG_TotalTimeLabel.Location = New System.Drawing.Point(11, 141)
        TNG_TotalTimeLabel.Name = "TNG_TotalTimeLabel"
        TNG_TotalTimeLabel.Size = New System.Drawing.Size(30, 14)
        TNG_TotalTimeLabel.TabIndex = 92
        TNG_TotalTimeLabel.Text = "Total"
        '
        'TNG_DateLabel
        '
        TNG_DateLabel.AutoSize = True
        TNG_DateLabel.BackColor = System.Drawing.Color.Transparent
        TNG_DateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_DateLabel.ForeColor = System.Drawing.Color.Black
        TNG_DateLabel.Location = New System.Drawing.Point(12, 62)
        TNG_DateLabel.Name = "TNG_DateLabel"
        TNG_DateLabel.Size = New System.Drawing.Size(29, 14)
        TNG_DateLabel.TabIndex = 84
        TNG_DateLabel.Text = "Date"
        '
        'TNG_FinishLabel
        '
        TNG_FinishLabel.AutoSize = True
        TNG_FinishLabel.BackColor = System.Drawing.Color.Transparent
        TNG_FinishLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_FinishLabel.ForeColor = System.Drawing.Color.Black
        TNG_FinishLabel.Location = New System.Drawing.Point(6, 115)
        TNG_FinishLabel.Name = "TNG_FinishLabel"
        TNG_FinishLabel.Size = New System.Drawing.Size(35, 14)
        TNG_FinishLabel.TabIndex = 90
        TNG_FinishLabel.Text = "Finish"
        '
        'TNG_StartLabel
        '
        TNG_StartLabel.AutoSize = True
        TNG_StartLabel.BackColor = System.Drawing.Color.Transparent
        TNG_StartLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TNG_StartLabel.ForeColor = System.Drawing.Color.Black
        TNG_StartLabel.Location = New System.Drawing.Point(11, 89)
        TNG_StartLabel.Name = "TNG_StartLabel"
        TNG_StartLabel.Size = New System.Drawing.Size(30, 14)
        TNG_StartLabel.TabIndex = 86
        TNG_StartLabel.Text = "Start"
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.TrainingactsDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(681, 447)
        Me.SplitContainer1.SplitterDistance = 321
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(0, 307)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(415, 14)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "A List of Training Activities performed during the currently selected Training se" & _
            "ssion."
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(666, 273)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.lnkUpdate)
        Me.TabPage1.Controls.Add(Me.btnTngDate)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.btnCtimeCal)
        Me.TabPage1.Controls.Add(Me.btnAtimeCal)
        Me.TabPage1.Controls.Add(Me.TNG_DateTextBox)
        Me.TabPage1.Controls.Add(Me.TNG_TotalTimeTextBox)
        Me.TabPage1.Controls.Add(TNG_TotalTimeLabel)
        Me.TabPage1.Controls.Add(TNG_DateLabel)
        Me.TabPage1.Controls.Add(Me.TNG_FinishTextBox)
        Me.TabPage1.Controls.Add(TNG_FinishLabel)
        Me.TabPage1.Controls.Add(TNG_StartLabel)
        Me.TabPage1.Controls.Add(Me.TNG_StartTextBox)
        Me.TabPage1.Controls.Add(Me.TNG_DistrictTextBox)
        Me.TabPage1.Controls.Add(Me.TNG_K9TextBox)
        Me.TabPage1.Controls.Add(Me.TNG_HandlerTextBox)
        Me.TabPage1.Controls.Add(Me.TNG_TypeTextBox)
        Me.TabPage1.Controls.Add(Me.btnAutoNumber)
        Me.TabPage1.Controls.Add(TNG_SummaryLabel)
        Me.TabPage1.Controls.Add(Me.TNG_SummaryTextBox)
        Me.TabPage1.Controls.Add(TNG_K9Label)
        Me.TabPage1.Controls.Add(TNG_LocationLabel)
        Me.TabPage1.Controls.Add(TNG_CityLabel)
        Me.TabPage1.Controls.Add(TNG_DistrictLabel)
        Me.TabPage1.Controls.Add(TNG_HandlerTrainingLabel)
        Me.TabPage1.Controls.Add(Me.TNG_HandlerTrainingCheckBox)
        Me.TabPage1.Controls.Add(TNG_TypeLabel)
        Me.TabPage1.Controls.Add(TNG_AgyNumberLabel)
        Me.TabPage1.Controls.Add(Me.TNG_AgyNumberTextBox)
        Me.TabPage1.Controls.Add(Me.TNG_ActPresentCheckBox)
        Me.TabPage1.Controls.Add(Me.TNG_IDTextBox)
        Me.TabPage1.Controls.Add(TNG_HandlerLabel)
        Me.TabPage1.Controls.Add(Me.cboLocation)
        Me.TabPage1.Controls.Add(Me.TNG_CityComboBox)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(658, 246)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Information"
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
        Me.Panel1.Location = New System.Drawing.Point(166, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(472, 10)
        Me.Panel1.TabIndex = 95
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
        Me.GroupBox1.Location = New System.Drawing.Point(283, 71)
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
        Me.Label18.Location = New System.Drawing.Point(93, 21)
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
        Me.MaskedTextBox2.Location = New System.Drawing.Point(97, 36)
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
        Me.Label6.Location = New System.Drawing.Point(288, 13)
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
        Me.btnCancel.Location = New System.Drawing.Point(375, 151)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 23)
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
        Me.BbtnOk.Location = New System.Drawing.Point(292, 151)
        Me.BbtnOk.Name = "BbtnOk"
        Me.BbtnOk.Size = New System.Drawing.Size(77, 23)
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
        Me.lnkUpdate.Location = New System.Drawing.Point(172, 142)
        Me.lnkUpdate.Name = "lnkUpdate"
        Me.lnkUpdate.Size = New System.Drawing.Size(67, 14)
        Me.lnkUpdate.TabIndex = 96
        Me.lnkUpdate.TabStop = True
        Me.lnkUpdate.Text = "Update Total"
        '
        'btnTngDate
        '
        Me.btnTngDate.BackgroundImage = CType(resources.GetObject("btnTngDate.BackgroundImage"), System.Drawing.Image)
        Me.btnTngDate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTngDate.Location = New System.Drawing.Point(210, 59)
        Me.btnTngDate.Name = "btnTngDate"
        Me.btnTngDate.Size = New System.Drawing.Size(26, 22)
        Me.btnTngDate.TabIndex = 3
        Me.btnTngDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnTngDate, "Choose a date for this field from a calendar. Also sets the 'Date' field date.")
        Me.btnTngDate.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(65, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Dates and Times"
        '
        'btnCtimeCal
        '
        Me.btnCtimeCal.BackgroundImage = CType(resources.GetObject("btnCtimeCal.BackgroundImage"), System.Drawing.Image)
        Me.btnCtimeCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCtimeCal.Location = New System.Drawing.Point(210, 110)
        Me.btnCtimeCal.Name = "btnCtimeCal"
        Me.btnCtimeCal.Size = New System.Drawing.Size(26, 23)
        Me.btnCtimeCal.TabIndex = 7
        Me.btnCtimeCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnCtimeCal, "Choose a date for this field from a calendar.")
        Me.btnCtimeCal.UseVisualStyleBackColor = True
        '
        'btnAtimeCal
        '
        Me.btnAtimeCal.BackgroundImage = CType(resources.GetObject("btnAtimeCal.BackgroundImage"), System.Drawing.Image)
        Me.btnAtimeCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAtimeCal.Location = New System.Drawing.Point(210, 85)
        Me.btnAtimeCal.Name = "btnAtimeCal"
        Me.btnAtimeCal.Size = New System.Drawing.Size(26, 22)
        Me.btnAtimeCal.TabIndex = 5
        Me.btnAtimeCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnAtimeCal, "Choose a date for this field from a calendar. Also sets the 'Date' field date.")
        Me.btnAtimeCal.UseVisualStyleBackColor = True
        '
        'TNG_DateTextBox
        '
        Me.TNG_DateTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_DateTextBox.CausesValidation = False
        Me.TNG_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Date", True))
        Me.TNG_DateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_DateTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_DateTextBox.Location = New System.Drawing.Point(68, 60)
        Me.TNG_DateTextBox.Name = "TNG_DateTextBox"
        Me.TNG_DateTextBox.Size = New System.Drawing.Size(139, 20)
        Me.TNG_DateTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TNG_DateTextBox, "Date of Training (##/##/##)")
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
        'TNG_TotalTimeTextBox
        '
        Me.TNG_TotalTimeTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_TotalTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_TotalTime", True))
        Me.TNG_TotalTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_TotalTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_TotalTimeTextBox.Location = New System.Drawing.Point(68, 138)
        Me.TNG_TotalTimeTextBox.Name = "TNG_TotalTimeTextBox"
        Me.TNG_TotalTimeTextBox.ReadOnly = True
        Me.TNG_TotalTimeTextBox.Size = New System.Drawing.Size(98, 20)
        Me.TNG_TotalTimeTextBox.TabIndex = 8
        Me.TNG_TotalTimeTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TNG_TotalTimeTextBox, "Total session time")
        '
        'TNG_FinishTextBox
        '
        Me.TNG_FinishTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_FinishTextBox.CausesValidation = False
        Me.TNG_FinishTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Finish", True))
        Me.TNG_FinishTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_FinishTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_FinishTextBox.Location = New System.Drawing.Point(68, 112)
        Me.TNG_FinishTextBox.Name = "TNG_FinishTextBox"
        Me.TNG_FinishTextBox.Size = New System.Drawing.Size(139, 20)
        Me.TNG_FinishTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TNG_FinishTextBox, "Time Training session ended (##:## PM)")
        '
        'TNG_StartTextBox
        '
        Me.TNG_StartTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_StartTextBox.CausesValidation = False
        Me.TNG_StartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Start", True))
        Me.TNG_StartTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_StartTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_StartTextBox.Location = New System.Drawing.Point(68, 86)
        Me.TNG_StartTextBox.Name = "TNG_StartTextBox"
        Me.TNG_StartTextBox.Size = New System.Drawing.Size(139, 20)
        Me.TNG_StartTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TNG_StartTextBox, "Time Training session began (##:## PM)")
        '
        'TNG_DistrictTextBox
        '
        Me.TNG_DistrictTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_DistrictTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_District", True))
        Me.TNG_DistrictTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_DistrictTextBox.Location = New System.Drawing.Point(372, 141)
        Me.TNG_DistrictTextBox.Name = "TNG_DistrictTextBox"
        Me.TNG_DistrictTextBox.ReadOnly = True
        Me.TNG_DistrictTextBox.Size = New System.Drawing.Size(265, 20)
        Me.TNG_DistrictTextBox.TabIndex = 14
        '
        'TNG_K9TextBox
        '
        Me.TNG_K9TextBox.BackColor = System.Drawing.Color.White
        Me.TNG_K9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_K9", True))
        Me.TNG_K9TextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_K9TextBox.Location = New System.Drawing.Point(542, 57)
        Me.TNG_K9TextBox.Name = "TNG_K9TextBox"
        Me.TNG_K9TextBox.ReadOnly = True
        Me.TNG_K9TextBox.Size = New System.Drawing.Size(95, 20)
        Me.TNG_K9TextBox.TabIndex = 11
        Me.TNG_K9TextBox.TabStop = False
        '
        'TNG_HandlerTextBox
        '
        Me.TNG_HandlerTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_HandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Handler", True))
        Me.TNG_HandlerTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_HandlerTextBox.Location = New System.Drawing.Point(372, 57)
        Me.TNG_HandlerTextBox.Name = "TNG_HandlerTextBox"
        Me.TNG_HandlerTextBox.ReadOnly = True
        Me.TNG_HandlerTextBox.Size = New System.Drawing.Size(114, 20)
        Me.TNG_HandlerTextBox.TabIndex = 10
        Me.TNG_HandlerTextBox.TabStop = False
        '
        'TNG_TypeTextBox
        '
        Me.TNG_TypeTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Type", True))
        Me.TNG_TypeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_TypeTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_TypeTextBox.Location = New System.Drawing.Point(372, 26)
        Me.TNG_TypeTextBox.Name = "TNG_TypeTextBox"
        Me.TNG_TypeTextBox.ReadOnly = True
        Me.TNG_TypeTextBox.Size = New System.Drawing.Size(266, 21)
        Me.TNG_TypeTextBox.TabIndex = 9
        '
        'btnAutoNumber
        '
        Me.btnAutoNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoNumber.ForeColor = System.Drawing.Color.Black
        Me.btnAutoNumber.Location = New System.Drawing.Point(213, 15)
        Me.btnAutoNumber.Name = "btnAutoNumber"
        Me.btnAutoNumber.Size = New System.Drawing.Size(26, 22)
        Me.btnAutoNumber.TabIndex = 1
        Me.btnAutoNumber.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnAutoNumber, "Let CYDERIA create a Training Record reference number for you. (Uses the date and " & _
                "time as well as the first two characters of your name.)")
        Me.btnAutoNumber.UseVisualStyleBackColor = True
        '
        'TNG_SummaryTextBox
        '
        Me.TNG_SummaryTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_SummaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Summary", True))
        Me.TNG_SummaryTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_SummaryTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_SummaryTextBox.Location = New System.Drawing.Point(20, 191)
        Me.TNG_SummaryTextBox.Multiline = True
        Me.TNG_SummaryTextBox.Name = "TNG_SummaryTextBox"
        Me.TNG_SummaryTextBox.Size = New System.Drawing.Size(617, 35)
        Me.TNG_SummaryTextBox.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TNG_SummaryTextBox, "Brief explanation of training. THe narrative section is where in depth informatio" & _
                "n is entered.")
        '
        'TNG_HandlerTrainingCheckBox
        '
        Me.TNG_HandlerTrainingCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.TNG_HandlerTrainingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TrainingBindingSource, "TNG_HandlerTraining", True))
        Me.TNG_HandlerTrainingCheckBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_HandlerTrainingCheckBox.Location = New System.Drawing.Point(515, 166)
        Me.TNG_HandlerTrainingCheckBox.Name = "TNG_HandlerTrainingCheckBox"
        Me.TNG_HandlerTrainingCheckBox.Size = New System.Drawing.Size(137, 24)
        Me.TNG_HandlerTrainingCheckBox.TabIndex = 16
        Me.TNG_HandlerTrainingCheckBox.TabStop = False
        Me.TNG_HandlerTrainingCheckBox.Text = "Handler training only"
        Me.ToolTip1.SetToolTip(Me.TNG_HandlerTrainingCheckBox, "Check here if the training did not inlove a K-9 (ie. Classroom training)")
        Me.TNG_HandlerTrainingCheckBox.UseVisualStyleBackColor = False
        '
        'TNG_AgyNumberTextBox
        '
        Me.TNG_AgyNumberTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_AgyNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_AgyNumber", True))
        Me.TNG_AgyNumberTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_AgyNumberTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_AgyNumberTextBox.Location = New System.Drawing.Point(68, 15)
        Me.TNG_AgyNumberTextBox.MaxLength = 20
        Me.TNG_AgyNumberTextBox.Name = "TNG_AgyNumberTextBox"
        Me.TNG_AgyNumberTextBox.Size = New System.Drawing.Size(139, 20)
        Me.TNG_AgyNumberTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TNG_AgyNumberTextBox, "Enter a reference number for this report. This is not mandatory, but it is helpfu" & _
                "l.")
        '
        'TNG_ActPresentCheckBox
        '
        Me.TNG_ActPresentCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.TNG_ActPresentCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TrainingBindingSource, "TNG_ActPresent", True))
        Me.TNG_ActPresentCheckBox.Enabled = False
        Me.TNG_ActPresentCheckBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_ActPresentCheckBox.Location = New System.Drawing.Point(406, 166)
        Me.TNG_ActPresentCheckBox.Name = "TNG_ActPresentCheckBox"
        Me.TNG_ActPresentCheckBox.Size = New System.Drawing.Size(103, 24)
        Me.TNG_ActPresentCheckBox.TabIndex = 15
        Me.TNG_ActPresentCheckBox.TabStop = False
        Me.TNG_ActPresentCheckBox.Text = "Act Present"
        Me.ToolTip1.SetToolTip(Me.TNG_ActPresentCheckBox, "Indicates whether a Training Activity has been entered for the current record.")
        Me.TNG_ActPresentCheckBox.UseVisualStyleBackColor = False
        Me.TNG_ActPresentCheckBox.Visible = False
        '
        'TNG_IDTextBox
        '
        Me.TNG_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_ID", True))
        Me.TNG_IDTextBox.Enabled = False
        Me.TNG_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_IDTextBox.Location = New System.Drawing.Point(106, 17)
        Me.TNG_IDTextBox.Name = "TNG_IDTextBox"
        Me.TNG_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.TNG_IDTextBox.TabIndex = 0
        Me.TNG_IDTextBox.TabStop = False
        '
        'cboLocation
        '
        Me.cboLocation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLocation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Location", True))
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(372, 83)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(266, 22)
        Me.cboLocation.TabIndex = 12
        '
        'TNG_CityComboBox
        '
        Me.TNG_CityComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TNG_CityComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TNG_CityComboBox.BackColor = System.Drawing.Color.White
        Me.TNG_CityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_City", True))
        Me.TNG_CityComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_CityComboBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_CityComboBox.FormattingEnabled = True
        Me.TNG_CityComboBox.ItemHeight = 14
        Me.TNG_CityComboBox.Location = New System.Drawing.Point(372, 111)
        Me.TNG_CityComboBox.MaxDropDownItems = 15
        Me.TNG_CityComboBox.MaxLength = 50
        Me.TNG_CityComboBox.Name = "TNG_CityComboBox"
        Me.TNG_CityComboBox.Size = New System.Drawing.Size(266, 22)
        Me.TNG_CityComboBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.TNG_CityComboBox, "City where the training occurred.")
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.btnNewAct)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(658, 246)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Training Activities"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(6, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(476, 14)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "This is where the training activities for the current training session can be acc" & _
            "essed."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(36, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(305, 98)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNewAct
        '
        Me.btnNewAct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewAct.ForeColor = System.Drawing.Color.Blue
        Me.btnNewAct.Image = CType(resources.GetObject("btnNewAct.Image"), System.Drawing.Image)
        Me.btnNewAct.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNewAct.Location = New System.Drawing.Point(73, 157)
        Me.btnNewAct.Name = "btnNewAct"
        Me.btnNewAct.Size = New System.Drawing.Size(222, 25)
        Me.btnNewAct.TabIndex = 52
        Me.btnNewAct.Text = "Add/View/Edit Training Activity"
        Me.btnNewAct.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(TNG_ClassNameLabel)
        Me.TabPage3.Controls.Add(Me.TNG_ClassNameTextBox)
        Me.TabPage3.Controls.Add(TNG_ClassinfoLabel)
        Me.TabPage3.Controls.Add(Me.TNG_ClassinfoTextBox)
        Me.TabPage3.Controls.Add(TNG_ClassToResumeLabel)
        Me.TabPage3.Controls.Add(Me.TNG_ClassToResumeCheckBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(658, 246)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Classroom Information"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TNG_ClassNameTextBox
        '
        Me.TNG_ClassNameTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_ClassNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_ClassName", True))
        Me.TNG_ClassNameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_ClassNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_ClassNameTextBox.Location = New System.Drawing.Point(130, 51)
        Me.TNG_ClassNameTextBox.MaxLength = 50
        Me.TNG_ClassNameTextBox.Name = "TNG_ClassNameTextBox"
        Me.TNG_ClassNameTextBox.Size = New System.Drawing.Size(465, 20)
        Me.TNG_ClassNameTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TNG_ClassNameTextBox, "Name of the class that was taken")
        '
        'TNG_ClassinfoTextBox
        '
        Me.TNG_ClassinfoTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_ClassinfoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Classinfo", True))
        Me.TNG_ClassinfoTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_ClassinfoTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_ClassinfoTextBox.Location = New System.Drawing.Point(130, 77)
        Me.TNG_ClassinfoTextBox.Multiline = True
        Me.TNG_ClassinfoTextBox.Name = "TNG_ClassinfoTextBox"
        Me.TNG_ClassinfoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TNG_ClassinfoTextBox.Size = New System.Drawing.Size(465, 125)
        Me.TNG_ClassinfoTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TNG_ClassinfoTextBox, "Description of the instruction obtained for the class.")
        '
        'TNG_ClassToResumeCheckBox
        '
        Me.TNG_ClassToResumeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TrainingBindingSource, "TNG_ClassToResume", True))
        Me.TNG_ClassToResumeCheckBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_ClassToResumeCheckBox.Location = New System.Drawing.Point(574, 21)
        Me.TNG_ClassToResumeCheckBox.Name = "TNG_ClassToResumeCheckBox"
        Me.TNG_ClassToResumeCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.TNG_ClassToResumeCheckBox.TabIndex = 67
        Me.TNG_ClassToResumeCheckBox.TabStop = False
        Me.TNG_ClassToResumeCheckBox.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.TNG_DutyStatTextBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(658, 246)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Compensation/ Mileage"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RbOffNonComp)
        Me.GroupBox3.Controls.Add(Me.RbOffComp)
        Me.GroupBox3.Controls.Add(Me.RbOnduty)
        Me.GroupBox3.Controls.Add(TNG_CompTimeLabel)
        Me.GroupBox3.Controls.Add(Me.TNG_CompTimeTextBox)
        Me.GroupBox3.Controls.Add(Me.TNG_NonCompTextBox)
        Me.GroupBox3.Controls.Add(TNG_NonCompLabel)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(27, 33)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(273, 176)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Compensation"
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
        'TNG_CompTimeTextBox
        '
        Me.TNG_CompTimeTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_CompTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_CompTime", True))
        Me.TNG_CompTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_CompTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_CompTimeTextBox.Location = New System.Drawing.Point(162, 113)
        Me.TNG_CompTimeTextBox.Name = "TNG_CompTimeTextBox"
        Me.TNG_CompTimeTextBox.Size = New System.Drawing.Size(92, 20)
        Me.TNG_CompTimeTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TNG_CompTimeTextBox, "Amount of time for the current Training session that was compensated by money or " & _
                "time.")
        '
        'TNG_NonCompTextBox
        '
        Me.TNG_NonCompTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_NonCompTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_NonComp", True))
        Me.TNG_NonCompTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_NonCompTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_NonCompTextBox.Location = New System.Drawing.Point(162, 139)
        Me.TNG_NonCompTextBox.Name = "TNG_NonCompTextBox"
        Me.TNG_NonCompTextBox.ReadOnly = True
        Me.TNG_NonCompTextBox.Size = New System.Drawing.Size(92, 20)
        Me.TNG_NonCompTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TNG_NonCompTextBox, "Amount of uncompensated time.")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TNG_StartMilesTextBox)
        Me.GroupBox2.Controls.Add(Me.TNG_TotalMilesTextBox)
        Me.GroupBox2.Controls.Add(TNG_TotalMilesLabel)
        Me.GroupBox2.Controls.Add(Me.TNG_EndMilesTextBox)
        Me.GroupBox2.Controls.Add(TNG_EndMilesLabel)
        Me.GroupBox2.Controls.Add(TNG_StartMilesLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(352, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(228, 112)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Training mileage"
        '
        'TNG_StartMilesTextBox
        '
        Me.TNG_StartMilesTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_StartMilesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_StartMiles", True))
        Me.TNG_StartMilesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_StartMilesTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_StartMilesTextBox.Location = New System.Drawing.Point(107, 25)
        Me.TNG_StartMilesTextBox.Name = "TNG_StartMilesTextBox"
        Me.TNG_StartMilesTextBox.Size = New System.Drawing.Size(106, 20)
        Me.TNG_StartMilesTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TNG_StartMilesTextBox, "Mileage on departing for the current training session.")
        '
        'TNG_TotalMilesTextBox
        '
        Me.TNG_TotalMilesTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_TotalMilesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_TotalMiles", True))
        Me.TNG_TotalMilesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_TotalMilesTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_TotalMilesTextBox.Location = New System.Drawing.Point(107, 77)
        Me.TNG_TotalMilesTextBox.Name = "TNG_TotalMilesTextBox"
        Me.TNG_TotalMilesTextBox.ReadOnly = True
        Me.TNG_TotalMilesTextBox.Size = New System.Drawing.Size(106, 20)
        Me.TNG_TotalMilesTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TNG_TotalMilesTextBox, "Total miles.")
        '
        'TNG_EndMilesTextBox
        '
        Me.TNG_EndMilesTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_EndMilesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_EndMiles", True))
        Me.TNG_EndMilesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_EndMilesTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_EndMilesTextBox.Location = New System.Drawing.Point(107, 51)
        Me.TNG_EndMilesTextBox.Name = "TNG_EndMilesTextBox"
        Me.TNG_EndMilesTextBox.Size = New System.Drawing.Size(106, 20)
        Me.TNG_EndMilesTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TNG_EndMilesTextBox, "Mileage on return from the current training session.")
        '
        'TNG_DutyStatTextBox
        '
        Me.TNG_DutyStatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_DutyStat", True))
        Me.TNG_DutyStatTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_DutyStatTextBox.Location = New System.Drawing.Point(474, 92)
        Me.TNG_DutyStatTextBox.Name = "TNG_DutyStatTextBox"
        Me.TNG_DutyStatTextBox.Size = New System.Drawing.Size(10, 20)
        Me.TNG_DutyStatTextBox.TabIndex = 57
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.AlphaGradientPanel2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(658, 246)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Narrative"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'AlphaGradientPanel2
        '
        Me.AlphaGradientPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlphaGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel2.Border = True
        Me.AlphaGradientPanel2.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel2.Colors.Add(Me.ColorWithAlpha3)
        Me.AlphaGradientPanel2.Colors.Add(Me.ColorWithAlpha4)
        Me.AlphaGradientPanel2.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel2.Controls.Add(Me.AlphaGradientPanel3)
        Me.AlphaGradientPanel2.Controls.Add(Me.TNG_HandlerCommentsTextBox)
        Me.AlphaGradientPanel2.CornerRadius = 20
        Me.AlphaGradientPanel2.Corners = CType((((BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight) _
                    Or BlueActivity.Controls.Corner.BottomLeft) _
                    Or BlueActivity.Controls.Corner.BottomRight), BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel2.Gradient = True
        Me.AlphaGradientPanel2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel2.GradientOffset = 1.0!
        Me.AlphaGradientPanel2.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel2.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel2.Grayscale = False
        Me.AlphaGradientPanel2.Image = Nothing
        Me.AlphaGradientPanel2.ImageAlpha = 75
        Me.AlphaGradientPanel2.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel2.ImagePosition = BlueActivity.Controls.ImagePosition.TopRight
        Me.AlphaGradientPanel2.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel2.Location = New System.Drawing.Point(23, 19)
        Me.AlphaGradientPanel2.Name = "AlphaGradientPanel2"
        Me.AlphaGradientPanel2.Rounded = True
        Me.AlphaGradientPanel2.Size = New System.Drawing.Size(592, 194)
        Me.AlphaGradientPanel2.TabIndex = 26
        '
        'ColorWithAlpha3
        '
        Me.ColorWithAlpha3.Alpha = 255
        Me.ColorWithAlpha3.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha3.Parent = Me.AlphaGradientPanel2
        '
        'ColorWithAlpha4
        '
        Me.ColorWithAlpha4.Alpha = 255
        Me.ColorWithAlpha4.Color = System.Drawing.Color.White
        Me.ColorWithAlpha4.Parent = Me.AlphaGradientPanel2
        '
        'AlphaGradientPanel3
        '
        Me.AlphaGradientPanel3.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel3.Border = True
        Me.AlphaGradientPanel3.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha5)
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha6)
        Me.AlphaGradientPanel3.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel3.Controls.Add(Me.btnClipBoard)
        Me.AlphaGradientPanel3.Controls.Add(Me.btnGrammerCheck)
        Me.AlphaGradientPanel3.Controls.Add(Me.btnSpellChecker)
        Me.AlphaGradientPanel3.Controls.Add(Me.Label4)
        Me.AlphaGradientPanel3.CornerRadius = 20
        Me.AlphaGradientPanel3.Corners = CType((BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight), BlueActivity.Controls.Corner)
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
        Me.AlphaGradientPanel3.ImagePosition = BlueActivity.Controls.ImagePosition.TopRight
        Me.AlphaGradientPanel3.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel3.Location = New System.Drawing.Point(0, 0)
        Me.AlphaGradientPanel3.Name = "AlphaGradientPanel3"
        Me.AlphaGradientPanel3.Rounded = True
        Me.AlphaGradientPanel3.Size = New System.Drawing.Size(592, 30)
        Me.AlphaGradientPanel3.TabIndex = 0
        '
        'ColorWithAlpha5
        '
        Me.ColorWithAlpha5.Alpha = 255
        Me.ColorWithAlpha5.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha5.Parent = Me.AlphaGradientPanel3
        '
        'ColorWithAlpha6
        '
        Me.ColorWithAlpha6.Alpha = 255
        Me.ColorWithAlpha6.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha6.Parent = Me.AlphaGradientPanel3
        '
        'btnClipBoard
        '
        Me.btnClipBoard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClipBoard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClipBoard.ForeColor = System.Drawing.Color.Blue
        Me.btnClipBoard.Image = My.Resources.Resources.notes_16
        Me.btnClipBoard.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClipBoard.Location = New System.Drawing.Point(224, 3)
        Me.btnClipBoard.Name = "btnClipBoard"
        Me.btnClipBoard.Size = New System.Drawing.Size(156, 23)
        Me.btnClipBoard.TabIndex = 7
        Me.btnClipBoard.Text = "Copy to Clipboard"
        Me.btnClipBoard.UseVisualStyleBackColor = True
        '
        'btnGrammerCheck
        '
        Me.btnGrammerCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrammerCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrammerCheck.ForeColor = System.Drawing.Color.Blue
        Me.btnGrammerCheck.Image = CType(resources.GetObject("btnGrammerCheck.Image"), System.Drawing.Image)
        Me.btnGrammerCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrammerCheck.Location = New System.Drawing.Point(476, 3)
        Me.btnGrammerCheck.Name = "btnGrammerCheck"
        Me.btnGrammerCheck.Size = New System.Drawing.Size(98, 23)
        Me.btnGrammerCheck.TabIndex = 6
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
        Me.btnSpellChecker.Location = New System.Drawing.Point(386, 3)
        Me.btnSpellChecker.Name = "btnSpellChecker"
        Me.btnSpellChecker.Size = New System.Drawing.Size(84, 23)
        Me.btnSpellChecker.TabIndex = 5
        Me.btnSpellChecker.Text = "Spelling"
        Me.btnSpellChecker.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnSpellChecker, "Check the spelling of your narrative. (Requires that you have Word installed.)")
        Me.btnSpellChecker.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(14, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(207, 25)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Training Narrative"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TNG_HandlerCommentsTextBox
        '
        Me.TNG_HandlerCommentsTextBox.AcceptsReturn = True
        Me.TNG_HandlerCommentsTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TNG_HandlerCommentsTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_HandlerCommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_HandlerComments", True))
        Me.TNG_HandlerCommentsTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_HandlerCommentsTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_HandlerCommentsTextBox.Location = New System.Drawing.Point(17, 47)
        Me.TNG_HandlerCommentsTextBox.Multiline = True
        Me.TNG_HandlerCommentsTextBox.Name = "TNG_HandlerCommentsTextBox"
        Me.TNG_HandlerCommentsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TNG_HandlerCommentsTextBox.Size = New System.Drawing.Size(557, 127)
        Me.TNG_HandlerCommentsTextBox.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.TNG_HandlerCommentsTextBox, "Enter in depth specifics about the training session and the activities that were p" & _
                "erformed.")
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(658, 246)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Weather"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TNG_Weather2TextBox)
        Me.GroupBox4.Controls.Add(Me.TNG_Weather1TextBox)
        Me.GroupBox4.Controls.Add(Me.TNG_GroundCondTextBox)
        Me.GroupBox4.Controls.Add(TNG_GroundCondLabel)
        Me.GroupBox4.Controls.Add(Me.TNG_WindDirComboBox)
        Me.GroupBox4.Controls.Add(TNG_WindDirLabel)
        Me.GroupBox4.Controls.Add(TNG_Weather1Label)
        Me.GroupBox4.Controls.Add(Me.TNG_TempTextBox)
        Me.GroupBox4.Controls.Add(TNG_TempLabel)
        Me.GroupBox4.Controls.Add(TNG_Weather2Label)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(31, 48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(580, 146)
        Me.GroupBox4.TabIndex = 53
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Weather Information"
        '
        'TNG_Weather2TextBox
        '
        Me.TNG_Weather2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Weather2", True))
        Me.TNG_Weather2TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_Weather2TextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_Weather2TextBox.Location = New System.Drawing.Point(452, 67)
        Me.TNG_Weather2TextBox.Name = "TNG_Weather2TextBox"
        Me.TNG_Weather2TextBox.Size = New System.Drawing.Size(122, 20)
        Me.TNG_Weather2TextBox.TabIndex = 4
        '
        'TNG_Weather1TextBox
        '
        Me.TNG_Weather1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Weather1", True))
        Me.TNG_Weather1TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_Weather1TextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_Weather1TextBox.Location = New System.Drawing.Point(451, 41)
        Me.TNG_Weather1TextBox.Name = "TNG_Weather1TextBox"
        Me.TNG_Weather1TextBox.Size = New System.Drawing.Size(123, 20)
        Me.TNG_Weather1TextBox.TabIndex = 3
        '
        'TNG_GroundCondTextBox
        '
        Me.TNG_GroundCondTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_GroundCond", True))
        Me.TNG_GroundCondTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_GroundCondTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_GroundCondTextBox.Location = New System.Drawing.Point(135, 41)
        Me.TNG_GroundCondTextBox.Name = "TNG_GroundCondTextBox"
        Me.TNG_GroundCondTextBox.Size = New System.Drawing.Size(155, 20)
        Me.TNG_GroundCondTextBox.TabIndex = 0
        '
        'TNG_WindDirComboBox
        '
        Me.TNG_WindDirComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TNG_WindDirComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TNG_WindDirComboBox.BackColor = System.Drawing.Color.White
        Me.TNG_WindDirComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_WindDir", True))
        Me.TNG_WindDirComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TNG_WindDirComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_WindDirComboBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_WindDirComboBox.FormattingEnabled = True
        Me.TNG_WindDirComboBox.Items.AddRange(New Object() {"N", "S", "E", "W", "NE", "NW", "SE", "SW", "N/A", "UNKNOWN"})
        Me.TNG_WindDirComboBox.Location = New System.Drawing.Point(135, 68)
        Me.TNG_WindDirComboBox.MaxDropDownItems = 15
        Me.TNG_WindDirComboBox.Name = "TNG_WindDirComboBox"
        Me.TNG_WindDirComboBox.Size = New System.Drawing.Size(155, 22)
        Me.TNG_WindDirComboBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TNG_WindDirComboBox, "Wind direction during this training session.")
        '
        'TNG_TempTextBox
        '
        Me.TNG_TempTextBox.BackColor = System.Drawing.Color.White
        Me.TNG_TempTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingBindingSource, "TNG_Temp", True))
        Me.TNG_TempTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_TempTextBox.ForeColor = System.Drawing.Color.Black
        Me.TNG_TempTextBox.Location = New System.Drawing.Point(134, 96)
        Me.TNG_TempTextBox.Name = "TNG_TempTextBox"
        Me.TNG_TempTextBox.Size = New System.Drawing.Size(50, 20)
        Me.TNG_TempTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TNG_TempTextBox, "Primary temperature in farenheit during the training session.")
        '
        'TrainingactsDataGridView
        '
        Me.TrainingactsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrainingactsDataGridView.AutoGenerateColumns = False
        Me.TrainingactsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.TngAct_Performance, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.TrainingactsDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TrainingactsDataGridView.DataSource = Me.TrainingactsBindingSource
        Me.TrainingactsDataGridView.Location = New System.Drawing.Point(0, 3)
        Me.TrainingactsDataGridView.Name = "TrainingactsDataGridView"
        Me.TrainingactsDataGridView.RowTemplate.Height = 24
        Me.TrainingactsDataGridView.Size = New System.Drawing.Size(681, 122)
        Me.TrainingactsDataGridView.TabIndex = 0
        Me.TrainingactsDataGridView.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TrainingactsDataGridView, "Select a training activity from the list to be displayed on the 'Tng Activities' " & _
                "tab above.")
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TngAct_Amount"
        Me.DataGridViewTextBoxColumn4.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TngAct_Type"
        Me.DataGridViewTextBoxColumn3.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TngAct_Unit"
        Me.DataGridViewTextBoxColumn5.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'TngAct_Performance
        '
        Me.TngAct_Performance.DataPropertyName = "TngAct_Performance"
        Me.TngAct_Performance.HeaderText = "Aid"
        Me.TngAct_Performance.Name = "TngAct_Performance"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "TngAct_HideLoc"
        Me.DataGridViewTextBoxColumn12.FillWeight = 65.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "TngAct_Note"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Note"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TngAct_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "TngAct_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TNG_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "TNG_ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDeleteAct, Me.ViewActivityRecordsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(237, 48)
        '
        'mnuDeleteAct
        '
        Me.mnuDeleteAct.Image = My.Resources.Resources.DeleteHS
        Me.mnuDeleteAct.Name = "mnuDeleteAct"
        Me.mnuDeleteAct.Size = New System.Drawing.Size(236, 22)
        Me.mnuDeleteAct.Text = "Delete Selected Activity Record"
        '
        'ViewActivityRecordsToolStripMenuItem
        '
        Me.ViewActivityRecordsToolStripMenuItem.Name = "ViewActivityRecordsToolStripMenuItem"
        Me.ViewActivityRecordsToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ViewActivityRecordsToolStripMenuItem.Text = "View Activity Records"
        '
        'TrainingactsBindingSource
        '
        Me.TrainingactsBindingSource.DataMember = "trainingtrainingacts"
        Me.TrainingactsBindingSource.DataSource = Me.TrainingBindingSource
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        reportDataSource1.Name = "DsTngReport_DataTable1"
        reportDataSource1.Value = Me.DataTable1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptTraining.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(681, 125)
        Me.ReportViewer1.TabIndex = 53
        Me.ReportViewer1.Visible = False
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
        'TrainingBindingNavigator
        '
        Me.TrainingBindingNavigator.AddNewItem = Nothing
        Me.TrainingBindingNavigator.BindingSource = Me.TrainingBindingSource
        Me.TrainingBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TrainingBindingNavigator.DeleteItem = Nothing
        Me.TrainingBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddTng, Me.BindingNavigatorSeparator1, Me.TrainingBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.btnDeleteTng, Me.BindingNavigatorSeparator, Me.btnPictures, Me.ToolStripSeparator1, Me.btnTngReport})
        Me.TrainingBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TrainingBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TrainingBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TrainingBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TrainingBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TrainingBindingNavigator.Name = "TrainingBindingNavigator"
        Me.TrainingBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TrainingBindingNavigator.Size = New System.Drawing.Size(681, 25)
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
        'btnAddTng
        '
        Me.btnAddTng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddTng.ForeColor = System.Drawing.Color.Blue
        Me.btnAddTng.Image = CType(resources.GetObject("btnAddTng.Image"), System.Drawing.Image)
        Me.btnAddTng.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddTng.Name = "btnAddTng"
        Me.btnAddTng.Size = New System.Drawing.Size(95, 22)
        Me.btnAddTng.Text = "New Record"
        Me.btnAddTng.ToolTipText = "Add a New Training Record"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'TrainingBindingNavigatorSaveItem
        '
        Me.TrainingBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrainingBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.TrainingBindingNavigatorSaveItem.Image = CType(resources.GetObject("TrainingBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TrainingBindingNavigatorSaveItem.Name = "TrainingBindingNavigatorSaveItem"
        Me.TrainingBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.TrainingBindingNavigatorSaveItem.Text = "Save"
        Me.TrainingBindingNavigatorSaveItem.ToolTipText = "Save the current Training record data."
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteTng
        '
        Me.btnDeleteTng.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteTng.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteTng.Image = CType(resources.GetObject("btnDeleteTng.Image"), System.Drawing.Image)
        Me.btnDeleteTng.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteTng.Name = "btnDeleteTng"
        Me.btnDeleteTng.Size = New System.Drawing.Size(63, 22)
        Me.btnDeleteTng.Text = "Delete"
        Me.btnDeleteTng.ToolTipText = "Delete the current training record."
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        'btnTngReport
        '
        Me.btnTngReport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTngReport.ForeColor = System.Drawing.Color.Blue
        Me.btnTngReport.Image = CType(resources.GetObject("btnTngReport.Image"), System.Drawing.Image)
        Me.btnTngReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTngReport.Name = "btnTngReport"
        Me.btnTngReport.Size = New System.Drawing.Size(93, 22)
        Me.btnTngReport.Text = "View Report"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'TrainingTableAdapter
        '
        Me.TrainingTableAdapter.ClearBeforeFill = True
        '
        'TrainingactsTableAdapter
        '
        Me.TrainingactsTableAdapter.ClearBeforeFill = False
        '
        'TngForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 447)
        Me.ControlBox = False
        Me.Controls.Add(Me.TrainingBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "TngForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "K-9 Training Records"
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrainingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.AlphaGradientPanel2, System.Windows.Forms.Control).ResumeLayout(False)
        CType(Me.AlphaGradientPanel2, System.Windows.Forms.Control).PerformLayout()
        CType(Me.AlphaGradientPanel3, System.Windows.Forms.Control).ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TrainingactsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.TrainingactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrainingBindingNavigator.ResumeLayout(False)
        Me.TrainingBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
