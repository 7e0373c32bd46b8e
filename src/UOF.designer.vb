Partial Class UOF
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UOF))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim UOF_TypeLabel As System.Windows.Forms.Label
        Dim UOF_RptDateLabel As System.Windows.Forms.Label
        Dim UOF_OccDateLabel As System.Windows.Forms.Label
        Dim UOF_LocLabel As System.Windows.Forms.Label
        Dim UOF_CaseIDLabel As System.Windows.Forms.Label
        Dim UOF_TreatmentExplLabel As System.Windows.Forms.Label
        Dim UOF_PhysicianLabel As System.Windows.Forms.Label
        Dim UOF_ExamLocLabel As System.Windows.Forms.Label
        Dim UOF_ExamTimeLabel As System.Windows.Forms.Label
        Dim UOF_SubjActionsLabel As System.Windows.Forms.Label
        Dim UOF_ReasonNoVerbalLabel As System.Windows.Forms.Label
        Dim UOF_NumOfBitesLabel As System.Windows.Forms.Label
        Dim UOF_K9InjuriesLabel As System.Windows.Forms.Label
        Dim UOF_K9TreatCostLabel As System.Windows.Forms.Label
        Dim UOF_VetLabel As System.Windows.Forms.Label
        Dim UOF_K9InjuredLabel As System.Windows.Forms.Label
        Dim UOF_K9AssaultedLabel As System.Windows.Forms.Label
        Dim UOF_VisInjuryLabel1 As System.Windows.Forms.Label
        Dim UOF_ExaminedLabel As System.Windows.Forms.Label
        Dim UOF_ReqTreatmentLabel As System.Windows.Forms.Label
        Dim UOF_WaiveTreatmentLabel As System.Windows.Forms.Label
        Dim UOF_K9ObeyedLabel As System.Windows.Forms.Label
        Dim UOF_VerbalGivenLabel As System.Windows.Forms.Label
        Dim UOF_ContOnLeashLabel As System.Windows.Forms.Label
        Dim UOF_ApprOffLeashLabel As System.Windows.Forms.Label
        Dim UOF_HandlerLabel As System.Windows.Forms.Label
        Dim UOF_K9Label As System.Windows.Forms.Label
        Dim UOF_ReviewByLabel As System.Windows.Forms.Label
        Dim UOF_ImmSupLabel As System.Windows.Forms.Label
        Dim UOF_RevDateLabel As System.Windows.Forms.Label
        Dim UOF_SubjPhoneLabel As System.Windows.Forms.Label
        Dim UOF_SubjSocLabel As System.Windows.Forms.Label
        Dim UOF_SubjGenderLabel As System.Windows.Forms.Label
        Dim UOF_SubjectLabel As System.Windows.Forms.Label
        Dim UOF_SubjAddressLabel As System.Windows.Forms.Label
        Dim UOF_SubjCityLabel As System.Windows.Forms.Label
        Dim UOF_SubjAgeLabel As System.Windows.Forms.Label
        Dim UOF_SubjDOBLabel As System.Windows.Forms.Label
        Dim UOF_SubjStateLabel As System.Windows.Forms.Label
        Dim UOF_SubjZipLabel As System.Windows.Forms.Label
        Dim UOFoff_NameLabel As System.Windows.Forms.Label
        Me.UOFreportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTngReport = New Global.WELDEFEN.DsTngReport
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New Global.WELDEFEN.WELDEFENDataSet
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.BbtnOk = New System.Windows.Forms.Button
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnInsertReview = New System.Windows.Forms.Button
        Me.btnUdateCal = New System.Windows.Forms.Button
        Me.UOF_ReviewByTextBox = New System.Windows.Forms.TextBox
        Me.UOFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UOF_HandlerTextBox = New System.Windows.Forms.TextBox
        Me.UOF_K9TextBox = New System.Windows.Forms.TextBox
        Me.UOF_TypeComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_RptDateTextBox = New System.Windows.Forms.TextBox
        Me.UOF_LocTextBox = New System.Windows.Forms.TextBox
        Me.UOF_ImmSupTextBox = New System.Windows.Forms.TextBox
        Me.UOF_RevDateTextBox = New System.Windows.Forms.TextBox
        Me.UOF_OccDateTextBox = New System.Windows.Forms.TextBox
        Me.UOF_CaseIDTextBox = New System.Windows.Forms.TextBox
        Me.UOF_IDTextBox = New System.Windows.Forms.TextBox
        Me.USE_IDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.UOF_SubjGenderComboBox = New System.Windows.Forms.ComboBox
        Me.btnNames = New System.Windows.Forms.Button
        Me.UOF_SubjDOBTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjPhoneTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjSocTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjAgeTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjectTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjAddressTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjCityTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjZipTextBox = New System.Windows.Forms.TextBox
        Me.UOF_SubjStateTextBox = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.btnExamDate = New System.Windows.Forms.Button
        Me.UOF_WaiveTreatmentComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_ReqTreatmentComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_ExaminedComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_VisInjuryComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_ExamTimeTextBox = New System.Windows.Forms.TextBox
        Me.UOF_ExamLocTextBox = New System.Windows.Forms.TextBox
        Me.UOF_PhysicianTextBox = New System.Windows.Forms.TextBox
        Me.UOF_TreatmentExplTextBox = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.UOF_NumOfBitesTextBox = New System.Windows.Forms.TextBox
        Me.UOF_VetTextBox = New System.Windows.Forms.TextBox
        Me.UOF_ApprOffLeashComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_ContOnLeashComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_VerbalGivenComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_K9ObeyedComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_K9AssaultedComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_K9InjuredComboBox = New System.Windows.Forms.ComboBox
        Me.UOF_SubjActionsTextBox = New System.Windows.Forms.TextBox
        Me.UOF_K9InjuriesTextBox = New System.Windows.Forms.TextBox
        Me.UOF_K9TreatCostTextBox = New System.Windows.Forms.TextBox
        Me.UOF_ReasonNoVerbalTextBox = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.AlphaGradientPanel1 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel2 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha3 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha4 = New BlueActivity.Controls.ColorWithAlpha
        Me.btnImportNarrative = New System.Windows.Forms.Button
        Me.btnGrammerCheck = New System.Windows.Forms.Button
        Me.btnSpellChecker = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.UOF_NarrativeTextBox = New System.Windows.Forms.TextBox
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.UOFofficersDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UOFofficersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.UOFoff_NameTextBox = New System.Windows.Forms.TextBox
        Me.btnSaveOfficer = New System.Windows.Forms.Button
        Me.UOF_IDTextBox1 = New System.Windows.Forms.TextBox
        Me.UOFoff_IDTextBox = New System.Windows.Forms.TextBox
        Me.btnDeleteOfficer = New System.Windows.Forms.Button
        Me.btnAddOfficer = New System.Windows.Forms.Button
        Me.ColorWithAlpha5 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha6 = New BlueActivity.Controls.ColorWithAlpha
        Me.UOFBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnAddUOF = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.UOFBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteUOF = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnUOFreport = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.UOFTableAdapter = New Global.WELDEFEN.WELDEFENDataSetTableAdapters.UOFTableAdapter
        Me.UOFofficersTableAdapter = New Global.WELDEFEN.WELDEFENDataSetTableAdapters.UOFofficersTableAdapter
        Me.UOFreportTableAdapter = New Global.WELDEFEN.DsTngReportTableAdapters.UOFreportTableAdapter
        Me.AgencyInfoTableAdapter = New Global.WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        UOF_TypeLabel = New System.Windows.Forms.Label
        UOF_RptDateLabel = New System.Windows.Forms.Label
        UOF_OccDateLabel = New System.Windows.Forms.Label
        UOF_LocLabel = New System.Windows.Forms.Label
        UOF_CaseIDLabel = New System.Windows.Forms.Label
        UOF_TreatmentExplLabel = New System.Windows.Forms.Label
        UOF_PhysicianLabel = New System.Windows.Forms.Label
        UOF_ExamLocLabel = New System.Windows.Forms.Label
        UOF_ExamTimeLabel = New System.Windows.Forms.Label
        UOF_SubjActionsLabel = New System.Windows.Forms.Label
        UOF_ReasonNoVerbalLabel = New System.Windows.Forms.Label
        UOF_NumOfBitesLabel = New System.Windows.Forms.Label
        UOF_K9InjuriesLabel = New System.Windows.Forms.Label
        UOF_K9TreatCostLabel = New System.Windows.Forms.Label
        UOF_VetLabel = New System.Windows.Forms.Label
        UOF_K9InjuredLabel = New System.Windows.Forms.Label
        UOF_K9AssaultedLabel = New System.Windows.Forms.Label
        UOF_VisInjuryLabel1 = New System.Windows.Forms.Label
        UOF_ExaminedLabel = New System.Windows.Forms.Label
        UOF_ReqTreatmentLabel = New System.Windows.Forms.Label
        UOF_WaiveTreatmentLabel = New System.Windows.Forms.Label
        UOF_K9ObeyedLabel = New System.Windows.Forms.Label
        UOF_VerbalGivenLabel = New System.Windows.Forms.Label
        UOF_ContOnLeashLabel = New System.Windows.Forms.Label
        UOF_ApprOffLeashLabel = New System.Windows.Forms.Label
        UOF_HandlerLabel = New System.Windows.Forms.Label
        UOF_K9Label = New System.Windows.Forms.Label
        UOF_ReviewByLabel = New System.Windows.Forms.Label
        UOF_ImmSupLabel = New System.Windows.Forms.Label
        UOF_RevDateLabel = New System.Windows.Forms.Label
        UOF_SubjPhoneLabel = New System.Windows.Forms.Label
        UOF_SubjSocLabel = New System.Windows.Forms.Label
        UOF_SubjGenderLabel = New System.Windows.Forms.Label
        UOF_SubjectLabel = New System.Windows.Forms.Label
        UOF_SubjAddressLabel = New System.Windows.Forms.Label
        UOF_SubjCityLabel = New System.Windows.Forms.Label
        UOF_SubjAgeLabel = New System.Windows.Forms.Label
        UOF_SubjDOBLabel = New System.Windows.Forms.Label
        UOF_SubjStateLabel = New System.Windows.Forms.Label
        UOF_SubjZipLabel = New System.Windows.Forms.Label
        UOFoff_NameLabel = New System.Windows.Forms.Label
        CType(Me.UOFreportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UOFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.AlphaGradientPanel1, System.Windows.Forms.Control).SuspendLayout()
        CType(Me.AlphaGradientPanel2, System.Windows.Forms.Control).SuspendLayout()
        CType(Me.UOFofficersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UOFofficersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.UOFBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UOFBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UOF_TypeLabel
        '
        UOF_TypeLabel.AutoSize = True
        UOF_TypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_TypeLabel.ForeColor = System.Drawing.Color.Black
        UOF_TypeLabel.Location = New System.Drawing.Point(18, 49)
        UOF_TypeLabel.Name = "UOF_TypeLabel"
        UOF_TypeLabel.Size = New System.Drawing.Size(76, 14)
        UOF_TypeLabel.TabIndex = 2
        UOF_TypeLabel.Text = "Type of report"
        UOF_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UOF_RptDateLabel
        '
        UOF_RptDateLabel.AutoSize = True
        UOF_RptDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_RptDateLabel.ForeColor = System.Drawing.Color.Black
        UOF_RptDateLabel.Location = New System.Drawing.Point(2, 75)
        UOF_RptDateLabel.Name = "UOF_RptDateLabel"
        UOF_RptDateLabel.Size = New System.Drawing.Size(92, 14)
        UOF_RptDateLabel.TabIndex = 4
        UOF_RptDateLabel.Text = "Report Date/ Time"
        UOF_RptDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UOF_OccDateLabel
        '
        UOF_OccDateLabel.AutoSize = True
        UOF_OccDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_OccDateLabel.ForeColor = System.Drawing.Color.Black
        UOF_OccDateLabel.Location = New System.Drawing.Point(11, 101)
        UOF_OccDateLabel.Name = "UOF_OccDateLabel"
        UOF_OccDateLabel.Size = New System.Drawing.Size(83, 14)
        UOF_OccDateLabel.TabIndex = 6
        UOF_OccDateLabel.Text = "Occ. Date/ Time"
        UOF_OccDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UOF_LocLabel
        '
        UOF_LocLabel.AutoSize = True
        UOF_LocLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_LocLabel.ForeColor = System.Drawing.Color.Black
        UOF_LocLabel.Location = New System.Drawing.Point(7, 22)
        UOF_LocLabel.Name = "UOF_LocLabel"
        UOF_LocLabel.Size = New System.Drawing.Size(87, 14)
        UOF_LocLabel.TabIndex = 10
        UOF_LocLabel.Text = "Location of Occ."
        UOF_LocLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UOF_CaseIDLabel
        '
        UOF_CaseIDLabel.AutoSize = True
        UOF_CaseIDLabel.Location = New System.Drawing.Point(334, 12)
        UOF_CaseIDLabel.Name = "UOF_CaseIDLabel"
        UOF_CaseIDLabel.Size = New System.Drawing.Size(41, 14)
        UOF_CaseIDLabel.TabIndex = 12
        UOF_CaseIDLabel.Text = "Case #"
        '
        'UOF_TreatmentExplLabel
        '
        UOF_TreatmentExplLabel.AutoSize = True
        UOF_TreatmentExplLabel.Location = New System.Drawing.Point(80, 152)
        UOF_TreatmentExplLabel.Name = "UOF_TreatmentExplLabel"
        UOF_TreatmentExplLabel.Size = New System.Drawing.Size(118, 14)
        UOF_TreatmentExplLabel.TabIndex = 42
        UOF_TreatmentExplLabel.Text = "Explain treatment given"
        '
        'UOF_PhysicianLabel
        '
        UOF_PhysicianLabel.AutoSize = True
        UOF_PhysicianLabel.Location = New System.Drawing.Point(304, 45)
        UOF_PhysicianLabel.Name = "UOF_PhysicianLabel"
        UOF_PhysicianLabel.Size = New System.Drawing.Size(90, 14)
        UOF_PhysicianLabel.TabIndex = 44
        UOF_PhysicianLabel.Text = "Physician's name"
        '
        'UOF_ExamLocLabel
        '
        UOF_ExamLocLabel.AutoSize = True
        UOF_ExamLocLabel.Location = New System.Drawing.Point(317, 71)
        UOF_ExamLocLabel.Name = "UOF_ExamLocLabel"
        UOF_ExamLocLabel.Size = New System.Drawing.Size(77, 14)
        UOF_ExamLocLabel.TabIndex = 46
        UOF_ExamLocLabel.Text = "Exam Location"
        '
        'UOF_ExamTimeLabel
        '
        UOF_ExamTimeLabel.AutoSize = True
        UOF_ExamTimeLabel.Location = New System.Drawing.Point(308, 98)
        UOF_ExamTimeLabel.Name = "UOF_ExamTimeLabel"
        UOF_ExamTimeLabel.Size = New System.Drawing.Size(86, 14)
        UOF_ExamTimeLabel.TabIndex = 48
        UOF_ExamTimeLabel.Text = "Exam Date/ Time"
        '
        'UOF_SubjActionsLabel
        '
        UOF_SubjActionsLabel.AutoSize = True
        UOF_SubjActionsLabel.Location = New System.Drawing.Point(35, 154)
        UOF_SubjActionsLabel.Name = "UOF_SubjActionsLabel"
        UOF_SubjActionsLabel.Size = New System.Drawing.Size(219, 14)
        UOF_SubjActionsLabel.TabIndex = 50
        UOF_SubjActionsLabel.Text = "Subject's actions leading to the use of force"
        '
        'UOF_ReasonNoVerbalLabel
        '
        UOF_ReasonNoVerbalLabel.AutoSize = True
        UOF_ReasonNoVerbalLabel.Location = New System.Drawing.Point(36, 198)
        UOF_ReasonNoVerbalLabel.Name = "UOF_ReasonNoVerbalLabel"
        UOF_ReasonNoVerbalLabel.Size = New System.Drawing.Size(232, 14)
        UOF_ReasonNoVerbalLabel.TabIndex = 58
        UOF_ReasonNoVerbalLabel.Text = "Reason no verbal warning given (If applicable)"
        '
        'UOF_NumOfBitesLabel
        '
        UOF_NumOfBitesLabel.AutoSize = True
        UOF_NumOfBitesLabel.Location = New System.Drawing.Point(5, 63)
        UOF_NumOfBitesLabel.Name = "UOF_NumOfBitesLabel"
        UOF_NumOfBitesLabel.Size = New System.Drawing.Size(154, 14)
        UOF_NumOfBitesLabel.TabIndex = 60
        UOF_NumOfBitesLabel.Text = "Number of bites/ engagements"
        '
        'UOF_K9InjuriesLabel
        '
        UOF_K9InjuriesLabel.AutoSize = True
        UOF_K9InjuriesLabel.Location = New System.Drawing.Point(36, 114)
        UOF_K9InjuriesLabel.Name = "UOF_K9InjuriesLabel"
        UOF_K9InjuriesLabel.Size = New System.Drawing.Size(129, 14)
        UOF_K9InjuriesLabel.TabIndex = 68
        UOF_K9InjuriesLabel.Text = "K-9 injuries (If applicable)"
        '
        'UOF_K9TreatCostLabel
        '
        UOF_K9TreatCostLabel.AutoSize = True
        UOF_K9TreatCostLabel.Location = New System.Drawing.Point(303, 61)
        UOF_K9TreatCostLabel.Name = "UOF_K9TreatCostLabel"
        UOF_K9TreatCostLabel.Size = New System.Drawing.Size(86, 14)
        UOF_K9TreatCostLabel.TabIndex = 70
        UOF_K9TreatCostLabel.Text = "Cost to treat K-9"
        '
        'UOF_VetLabel
        '
        UOF_VetLabel.AutoSize = True
        UOF_VetLabel.Location = New System.Drawing.Point(336, 85)
        UOF_VetLabel.Name = "UOF_VetLabel"
        UOF_VetLabel.Size = New System.Drawing.Size(53, 14)
        UOF_VetLabel.TabIndex = 71
        UOF_VetLabel.Text = "Vet name"
        '
        'UOF_K9InjuredLabel
        '
        UOF_K9InjuredLabel.AutoSize = True
        UOF_K9InjuredLabel.Location = New System.Drawing.Point(299, 36)
        UOF_K9InjuredLabel.Name = "UOF_K9InjuredLabel"
        UOF_K9InjuredLabel.Size = New System.Drawing.Size(90, 14)
        UOF_K9InjuredLabel.TabIndex = 72
        UOF_K9InjuredLabel.Text = "Was K-9 injured?"
        '
        'UOF_K9AssaultedLabel
        '
        UOF_K9AssaultedLabel.AutoSize = True
        UOF_K9AssaultedLabel.Location = New System.Drawing.Point(266, 10)
        UOF_K9AssaultedLabel.Name = "UOF_K9AssaultedLabel"
        UOF_K9AssaultedLabel.Size = New System.Drawing.Size(123, 14)
        UOF_K9AssaultedLabel.TabIndex = 73
        UOF_K9AssaultedLabel.Text = "Was the K-9 assaulted?"
        '
        'UOF_VisInjuryLabel1
        '
        UOF_VisInjuryLabel1.AutoSize = True
        UOF_VisInjuryLabel1.Location = New System.Drawing.Point(91, 45)
        UOF_VisInjuryLabel1.Name = "UOF_VisInjuryLabel1"
        UOF_VisInjuryLabel1.Size = New System.Drawing.Size(109, 14)
        UOF_VisInjuryLabel1.TabIndex = 87
        UOF_VisInjuryLabel1.Text = "Were injuries visible?"
        '
        'UOF_ExaminedLabel
        '
        UOF_ExaminedLabel.AutoSize = True
        UOF_ExaminedLabel.Location = New System.Drawing.Point(4, 71)
        UOF_ExaminedLabel.Name = "UOF_ExaminedLabel"
        UOF_ExaminedLabel.Size = New System.Drawing.Size(197, 14)
        UOF_ExaminedLabel.TabIndex = 88
        UOF_ExaminedLabel.Text = "Subject examined by medical personel?"
        '
        'UOF_ReqTreatmentLabel
        '
        UOF_ReqTreatmentLabel.AutoSize = True
        UOF_ReqTreatmentLabel.Location = New System.Drawing.Point(59, 98)
        UOF_ReqTreatmentLabel.Name = "UOF_ReqTreatmentLabel"
        UOF_ReqTreatmentLabel.Size = New System.Drawing.Size(140, 14)
        UOF_ReqTreatmentLabel.TabIndex = 89
        UOF_ReqTreatmentLabel.Text = "Medical treatment required?"
        '
        'UOF_WaiveTreatmentLabel
        '
        UOF_WaiveTreatmentLabel.AutoSize = True
        UOF_WaiveTreatmentLabel.Location = New System.Drawing.Point(69, 125)
        UOF_WaiveTreatmentLabel.Name = "UOF_WaiveTreatmentLabel"
        UOF_WaiveTreatmentLabel.Size = New System.Drawing.Size(132, 14)
        UOF_WaiveTreatmentLabel.TabIndex = 90
        UOF_WaiveTreatmentLabel.Text = "Subject refuse treatment?"
        '
        'UOF_K9ObeyedLabel
        '
        UOF_K9ObeyedLabel.AutoSize = True
        UOF_K9ObeyedLabel.Location = New System.Drawing.Point(3, 86)
        UOF_K9ObeyedLabel.Name = "UOF_K9ObeyedLabel"
        UOF_K9ObeyedLabel.Size = New System.Drawing.Size(156, 14)
        UOF_K9ObeyedLabel.TabIndex = 74
        UOF_K9ObeyedLabel.Text = "K-9 followed direction properly"
        '
        'UOF_VerbalGivenLabel
        '
        UOF_VerbalGivenLabel.AutoSize = True
        UOF_VerbalGivenLabel.Location = New System.Drawing.Point(308, 109)
        UOF_VerbalGivenLabel.Name = "UOF_VerbalGivenLabel"
        UOF_VerbalGivenLabel.Size = New System.Drawing.Size(140, 14)
        UOF_VerbalGivenLabel.TabIndex = 75
        UOF_VerbalGivenLabel.Text = "Prior verbal warnings given"
        '
        'UOF_ContOnLeashLabel
        '
        UOF_ContOnLeashLabel.AutoSize = True
        UOF_ContOnLeashLabel.Location = New System.Drawing.Point(35, 37)
        UOF_ContOnLeashLabel.Name = "UOF_ContOnLeashLabel"
        UOF_ContOnLeashLabel.Size = New System.Drawing.Size(124, 14)
        UOF_ContOnLeashLabel.TabIndex = 76
        UOF_ContOnLeashLabel.Text = "On leash contact made?"
        '
        'UOF_ApprOffLeashLabel
        '
        UOF_ApprOffLeashLabel.AutoSize = True
        UOF_ApprOffLeashLabel.Location = New System.Drawing.Point(3, 11)
        UOF_ApprOffLeashLabel.Name = "UOF_ApprOffLeashLabel"
        UOF_ApprOffLeashLabel.Size = New System.Drawing.Size(156, 14)
        UOF_ApprOffLeashLabel.TabIndex = 77
        UOF_ApprOffLeashLabel.Text = "Off leash apprehension made?"
        '
        'UOF_HandlerLabel
        '
        UOF_HandlerLabel.AutoSize = True
        UOF_HandlerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_HandlerLabel.ForeColor = System.Drawing.Color.Black
        UOF_HandlerLabel.Location = New System.Drawing.Point(273, 74)
        UOF_HandlerLabel.Name = "UOF_HandlerLabel"
        UOF_HandlerLabel.Size = New System.Drawing.Size(51, 14)
        UOF_HandlerLabel.TabIndex = 102
        UOF_HandlerLabel.Text = "Handler *"
        '
        'UOF_K9Label
        '
        UOF_K9Label.AutoSize = True
        UOF_K9Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_K9Label.ForeColor = System.Drawing.Color.Black
        UOF_K9Label.Location = New System.Drawing.Point(293, 101)
        UOF_K9Label.Name = "UOF_K9Label"
        UOF_K9Label.Size = New System.Drawing.Size(31, 14)
        UOF_K9Label.TabIndex = 100
        UOF_K9Label.Text = "K-9 *"
        '
        'UOF_ReviewByLabel
        '
        UOF_ReviewByLabel.AutoSize = True
        UOF_ReviewByLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_ReviewByLabel.ForeColor = System.Drawing.Color.Black
        UOF_ReviewByLabel.Location = New System.Drawing.Point(253, 128)
        UOF_ReviewByLabel.Name = "UOF_ReviewByLabel"
        UOF_ReviewByLabel.Size = New System.Drawing.Size(71, 14)
        UOF_ReviewByLabel.TabIndex = 99
        UOF_ReviewByLabel.Text = "Reviewed by"
        '
        'UOF_ImmSupLabel
        '
        UOF_ImmSupLabel.AutoSize = True
        UOF_ImmSupLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_ImmSupLabel.ForeColor = System.Drawing.Color.Black
        UOF_ImmSupLabel.Location = New System.Drawing.Point(241, 48)
        UOF_ImmSupLabel.Name = "UOF_ImmSupLabel"
        UOF_ImmSupLabel.Size = New System.Drawing.Size(83, 14)
        UOF_ImmSupLabel.TabIndex = 95
        UOF_ImmSupLabel.Text = "Imm. supervisor"
        '
        'UOF_RevDateLabel
        '
        UOF_RevDateLabel.AutoSize = True
        UOF_RevDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_RevDateLabel.ForeColor = System.Drawing.Color.Black
        UOF_RevDateLabel.Location = New System.Drawing.Point(255, 155)
        UOF_RevDateLabel.Name = "UOF_RevDateLabel"
        UOF_RevDateLabel.Size = New System.Drawing.Size(69, 14)
        UOF_RevDateLabel.TabIndex = 97
        UOF_RevDateLabel.Text = "Review Date"
        '
        'UOF_SubjPhoneLabel
        '
        UOF_SubjPhoneLabel.AutoSize = True
        UOF_SubjPhoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjPhoneLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjPhoneLabel.Location = New System.Drawing.Point(237, 177)
        UOF_SubjPhoneLabel.Name = "UOF_SubjPhoneLabel"
        UOF_SubjPhoneLabel.Size = New System.Drawing.Size(37, 14)
        UOF_SubjPhoneLabel.TabIndex = 52
        UOF_SubjPhoneLabel.Text = "Phone"
        '
        'UOF_SubjSocLabel
        '
        UOF_SubjSocLabel.AutoSize = True
        UOF_SubjSocLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjSocLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjSocLabel.Location = New System.Drawing.Point(62, 99)
        UOF_SubjSocLabel.Name = "UOF_SubjSocLabel"
        UOF_SubjSocLabel.Size = New System.Drawing.Size(28, 14)
        UOF_SubjSocLabel.TabIndex = 42
        UOF_SubjSocLabel.Text = "SSN"
        '
        'UOF_SubjGenderLabel
        '
        UOF_SubjGenderLabel.AutoSize = True
        UOF_SubjGenderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjGenderLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjGenderLabel.Location = New System.Drawing.Point(47, 204)
        UOF_SubjGenderLabel.Name = "UOF_SubjGenderLabel"
        UOF_SubjGenderLabel.Size = New System.Drawing.Size(43, 14)
        UOF_SubjGenderLabel.TabIndex = 54
        UOF_SubjGenderLabel.Text = "Gender"
        '
        'UOF_SubjectLabel
        '
        UOF_SubjectLabel.AutoSize = True
        UOF_SubjectLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjectLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjectLabel.Location = New System.Drawing.Point(9, 47)
        UOF_SubjectLabel.Name = "UOF_SubjectLabel"
        UOF_SubjectLabel.Size = New System.Drawing.Size(81, 14)
        UOF_SubjectLabel.TabIndex = 36
        UOF_SubjectLabel.Text = "Subject's Name"
        '
        'UOF_SubjAddressLabel
        '
        UOF_SubjAddressLabel.AutoSize = True
        UOF_SubjAddressLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjAddressLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjAddressLabel.Location = New System.Drawing.Point(41, 125)
        UOF_SubjAddressLabel.Name = "UOF_SubjAddressLabel"
        UOF_SubjAddressLabel.Size = New System.Drawing.Size(49, 14)
        UOF_SubjAddressLabel.TabIndex = 44
        UOF_SubjAddressLabel.Text = "Address"
        '
        'UOF_SubjCityLabel
        '
        UOF_SubjCityLabel.AutoSize = True
        UOF_SubjCityLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjCityLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjCityLabel.Location = New System.Drawing.Point(65, 151)
        UOF_SubjCityLabel.Name = "UOF_SubjCityLabel"
        UOF_SubjCityLabel.Size = New System.Drawing.Size(25, 14)
        UOF_SubjCityLabel.TabIndex = 46
        UOF_SubjCityLabel.Text = "City"
        '
        'UOF_SubjAgeLabel
        '
        UOF_SubjAgeLabel.AutoSize = True
        UOF_SubjAgeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjAgeLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjAgeLabel.Location = New System.Drawing.Point(291, 73)
        UOF_SubjAgeLabel.Name = "UOF_SubjAgeLabel"
        UOF_SubjAgeLabel.Size = New System.Drawing.Size(27, 14)
        UOF_SubjAgeLabel.TabIndex = 40
        UOF_SubjAgeLabel.Text = "Age"
        '
        'UOF_SubjDOBLabel
        '
        UOF_SubjDOBLabel.AutoSize = True
        UOF_SubjDOBLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjDOBLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjDOBLabel.Location = New System.Drawing.Point(61, 73)
        UOF_SubjDOBLabel.Name = "UOF_SubjDOBLabel"
        UOF_SubjDOBLabel.Size = New System.Drawing.Size(29, 14)
        UOF_SubjDOBLabel.TabIndex = 38
        UOF_SubjDOBLabel.Text = "DOB"
        '
        'UOF_SubjStateLabel
        '
        UOF_SubjStateLabel.AutoSize = True
        UOF_SubjStateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjStateLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjStateLabel.Location = New System.Drawing.Point(286, 151)
        UOF_SubjStateLabel.Name = "UOF_SubjStateLabel"
        UOF_SubjStateLabel.Size = New System.Drawing.Size(32, 14)
        UOF_SubjStateLabel.TabIndex = 48
        UOF_SubjStateLabel.Text = "State"
        '
        'UOF_SubjZipLabel
        '
        UOF_SubjZipLabel.AutoSize = True
        UOF_SubjZipLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOF_SubjZipLabel.ForeColor = System.Drawing.Color.Black
        UOF_SubjZipLabel.Location = New System.Drawing.Point(40, 177)
        UOF_SubjZipLabel.Name = "UOF_SubjZipLabel"
        UOF_SubjZipLabel.Size = New System.Drawing.Size(50, 14)
        UOF_SubjZipLabel.TabIndex = 50
        UOF_SubjZipLabel.Text = "Zip Code"
        '
        'UOFoff_NameLabel
        '
        UOFoff_NameLabel.AutoSize = True
        UOFoff_NameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UOFoff_NameLabel.ForeColor = System.Drawing.Color.Black
        UOFoff_NameLabel.Location = New System.Drawing.Point(6, 56)
        UOFoff_NameLabel.Name = "UOFoff_NameLabel"
        UOFoff_NameLabel.Size = New System.Drawing.Size(79, 14)
        UOFoff_NameLabel.TabIndex = 3
        UOFoff_NameLabel.Text = "Officer's Name"
        '
        'UOFreportBindingSource
        '
        Me.UOFreportBindingSource.DataMember = "UOFreport"
        Me.UOFreportBindingSource.DataSource = Me.DsTngReport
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
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ReportViewer1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.UOFofficersDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Size = New System.Drawing.Size(621, 467)
        Me.SplitContainer1.SplitterDistance = 327
        Me.SplitContainer1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.BbtnOk)
        Me.Panel1.Controls.Add(Me.MonthCalendar1)
        Me.Panel1.Location = New System.Drawing.Point(42, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(504, 10)
        Me.Panel1.TabIndex = 96
        Me.Panel1.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(306, 69)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(171, 66)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Date/Time Entry"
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
        Me.Label6.Location = New System.Drawing.Point(311, 11)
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
        Me.btnCancel.Location = New System.Drawing.Point(393, 141)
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
        Me.BbtnOk.Location = New System.Drawing.Point(306, 141)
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(18, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(567, 273)
        Me.TabControl1.TabIndex = 90
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(UOF_CaseIDLabel)
        Me.TabPage1.Controls.Add(Me.UOF_CaseIDTextBox)
        Me.TabPage1.Controls.Add(Me.UOF_IDTextBox)
        Me.TabPage1.Controls.Add(Me.USE_IDTextBox)
        Me.TabPage1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(559, 246)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Info"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnInsertReview)
        Me.GroupBox1.Controls.Add(Me.btnUdateCal)
        Me.GroupBox1.Controls.Add(Me.UOF_ReviewByTextBox)
        Me.GroupBox1.Controls.Add(Me.UOF_HandlerTextBox)
        Me.GroupBox1.Controls.Add(Me.UOF_K9TextBox)
        Me.GroupBox1.Controls.Add(Me.UOF_TypeComboBox)
        Me.GroupBox1.Controls.Add(Me.UOF_RptDateTextBox)
        Me.GroupBox1.Controls.Add(UOF_HandlerLabel)
        Me.GroupBox1.Controls.Add(UOF_LocLabel)
        Me.GroupBox1.Controls.Add(UOF_K9Label)
        Me.GroupBox1.Controls.Add(Me.UOF_LocTextBox)
        Me.GroupBox1.Controls.Add(UOF_ReviewByLabel)
        Me.GroupBox1.Controls.Add(UOF_ImmSupLabel)
        Me.GroupBox1.Controls.Add(Me.UOF_ImmSupTextBox)
        Me.GroupBox1.Controls.Add(UOF_RevDateLabel)
        Me.GroupBox1.Controls.Add(Me.UOF_RevDateTextBox)
        Me.GroupBox1.Controls.Add(UOF_OccDateLabel)
        Me.GroupBox1.Controls.Add(Me.UOF_OccDateTextBox)
        Me.GroupBox1.Controls.Add(UOF_RptDateLabel)
        Me.GroupBox1.Controls.Add(UOF_TypeLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(15, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(529, 192)
        Me.GroupBox1.TabIndex = 95
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "General Use of Force Information"
        '
        'btnInsertReview
        '
        Me.btnInsertReview.BackgroundImage = My.Resources.Resources.NavBack
        Me.btnInsertReview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnInsertReview.Location = New System.Drawing.Point(499, 122)
        Me.btnInsertReview.Name = "btnInsertReview"
        Me.btnInsertReview.Size = New System.Drawing.Size(26, 24)
        Me.btnInsertReview.TabIndex = 104
        Me.btnInsertReview.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnInsertReview, "Inserts the current user's name and the current date and time.")
        Me.btnInsertReview.UseVisualStyleBackColor = True
        '
        'btnUdateCal
        '
        Me.btnUdateCal.BackgroundImage = CType(resources.GetObject("btnUdateCal.BackgroundImage"), System.Drawing.Image)
        Me.btnUdateCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUdateCal.Location = New System.Drawing.Point(239, 96)
        Me.btnUdateCal.Name = "btnUdateCal"
        Me.btnUdateCal.Size = New System.Drawing.Size(26, 24)
        Me.btnUdateCal.TabIndex = 103
        Me.btnUdateCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnUdateCal, "Choose a date for this field from a calendar. Also sets the 'Usage Date' field.")
        Me.btnUdateCal.UseVisualStyleBackColor = True
        '
        'UOF_ReviewByTextBox
        '
        Me.UOF_ReviewByTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_ReviewByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ReviewBy", True))
        Me.UOF_ReviewByTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_ReviewByTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ReviewByTextBox.Location = New System.Drawing.Point(364, 124)
        Me.UOF_ReviewByTextBox.Name = "UOF_ReviewByTextBox"
        Me.UOF_ReviewByTextBox.Size = New System.Drawing.Size(132, 20)
        Me.UOF_ReviewByTextBox.TabIndex = 7
        '
        'UOFBindingSource
        '
        Me.UOFBindingSource.DataMember = "UOF"
        Me.UOFBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'UOF_HandlerTextBox
        '
        Me.UOF_HandlerTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_HandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Handler", True))
        Me.UOF_HandlerTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_HandlerTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_HandlerTextBox.Location = New System.Drawing.Point(364, 71)
        Me.UOF_HandlerTextBox.Name = "UOF_HandlerTextBox"
        Me.UOF_HandlerTextBox.ReadOnly = True
        Me.UOF_HandlerTextBox.Size = New System.Drawing.Size(132, 20)
        Me.UOF_HandlerTextBox.TabIndex = 5
        '
        'UOF_K9TextBox
        '
        Me.UOF_K9TextBox.BackColor = System.Drawing.Color.White
        Me.UOF_K9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_K9", True))
        Me.UOF_K9TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_K9TextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_K9TextBox.Location = New System.Drawing.Point(364, 97)
        Me.UOF_K9TextBox.Name = "UOF_K9TextBox"
        Me.UOF_K9TextBox.ReadOnly = True
        Me.UOF_K9TextBox.Size = New System.Drawing.Size(132, 20)
        Me.UOF_K9TextBox.TabIndex = 6
        '
        'UOF_TypeComboBox
        '
        Me.UOF_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Type", True))
        Me.UOF_TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_TypeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_TypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_TypeComboBox.FormattingEnabled = True
        Me.UOF_TypeComboBox.Items.AddRange(New Object() {"K-9 Use of Force", "Accidental bite", "Other force report"})
        Me.UOF_TypeComboBox.Location = New System.Drawing.Point(121, 45)
        Me.UOF_TypeComboBox.Name = "UOF_TypeComboBox"
        Me.UOF_TypeComboBox.Size = New System.Drawing.Size(112, 22)
        Me.UOF_TypeComboBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.UOF_TypeComboBox, "Reason for report")
        '
        'UOF_RptDateTextBox
        '
        Me.UOF_RptDateTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_RptDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_RptDate", True))
        Me.UOF_RptDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_RptDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_RptDateTextBox.Location = New System.Drawing.Point(121, 72)
        Me.UOF_RptDateTextBox.Name = "UOF_RptDateTextBox"
        Me.UOF_RptDateTextBox.ReadOnly = True
        Me.UOF_RptDateTextBox.Size = New System.Drawing.Size(111, 20)
        Me.UOF_RptDateTextBox.TabIndex = 2
        Me.UOF_RptDateTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_RptDateTextBox, "The date the report was created.")
        '
        'UOF_LocTextBox
        '
        Me.UOF_LocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Loc", True))
        Me.UOF_LocTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_LocTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_LocTextBox.Location = New System.Drawing.Point(121, 19)
        Me.UOF_LocTextBox.MaxLength = 100
        Me.UOF_LocTextBox.Name = "UOF_LocTextBox"
        Me.UOF_LocTextBox.Size = New System.Drawing.Size(377, 20)
        Me.UOF_LocTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.UOF_LocTextBox, "Location where incident occured.")
        '
        'UOF_ImmSupTextBox
        '
        Me.UOF_ImmSupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ImmSup", True))
        Me.UOF_ImmSupTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_ImmSupTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ImmSupTextBox.Location = New System.Drawing.Point(364, 45)
        Me.UOF_ImmSupTextBox.MaxLength = 50
        Me.UOF_ImmSupTextBox.Name = "UOF_ImmSupTextBox"
        Me.UOF_ImmSupTextBox.Size = New System.Drawing.Size(132, 20)
        Me.UOF_ImmSupTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.UOF_ImmSupTextBox, "Supervising officer at the time of the incident.")
        '
        'UOF_RevDateTextBox
        '
        Me.UOF_RevDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_RevDate", True))
        Me.UOF_RevDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_RevDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_RevDateTextBox.Location = New System.Drawing.Point(364, 152)
        Me.UOF_RevDateTextBox.Name = "UOF_RevDateTextBox"
        Me.UOF_RevDateTextBox.Size = New System.Drawing.Size(132, 20)
        Me.UOF_RevDateTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.UOF_RevDateTextBox, "Date report was reviewed.")
        '
        'UOF_OccDateTextBox
        '
        Me.UOF_OccDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_OccDate", True))
        Me.UOF_OccDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_OccDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_OccDateTextBox.Location = New System.Drawing.Point(121, 98)
        Me.UOF_OccDateTextBox.Name = "UOF_OccDateTextBox"
        Me.UOF_OccDateTextBox.Size = New System.Drawing.Size(111, 20)
        Me.UOF_OccDateTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.UOF_OccDateTextBox, "The date the usage actually occurred. This date is taken from the date of the 'Di" & _
                "spatch Time' field. ")
        '
        'UOF_CaseIDTextBox
        '
        Me.UOF_CaseIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_CaseID", True))
        Me.UOF_CaseIDTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_CaseIDTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_CaseIDTextBox.Location = New System.Drawing.Point(381, 8)
        Me.UOF_CaseIDTextBox.MaxLength = 50
        Me.UOF_CaseIDTextBox.Name = "UOF_CaseIDTextBox"
        Me.UOF_CaseIDTextBox.Size = New System.Drawing.Size(132, 21)
        Me.UOF_CaseIDTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.UOF_CaseIDTextBox, "Agency case #")
        '
        'UOF_IDTextBox
        '
        Me.UOF_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ID", True))
        Me.UOF_IDTextBox.Location = New System.Drawing.Point(386, 8)
        Me.UOF_IDTextBox.Name = "UOF_IDTextBox"
        Me.UOF_IDTextBox.ReadOnly = True
        Me.UOF_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.UOF_IDTextBox.TabIndex = 1
        Me.UOF_IDTextBox.TabStop = False
        '
        'USE_IDTextBox
        '
        Me.USE_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "USE_ID", True))
        Me.USE_IDTextBox.Location = New System.Drawing.Point(402, 8)
        Me.USE_IDTextBox.Name = "USE_IDTextBox"
        Me.USE_IDTextBox.ReadOnly = True
        Me.USE_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.USE_IDTextBox.TabIndex = 89
        Me.USE_IDTextBox.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(559, 246)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Subject Info"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(423, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 92)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Click the 'Edit Name Information' button to change all fields except the 'Phone'" & _
            " and 'Gender' fields. Name information is taken from the 'LE NameBase' database."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UOF_SubjGenderComboBox)
        Me.GroupBox2.Controls.Add(Me.btnNames)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjDOBTextBox)
        Me.GroupBox2.Controls.Add(UOF_SubjPhoneLabel)
        Me.GroupBox2.Controls.Add(UOF_SubjSocLabel)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjPhoneTextBox)
        Me.GroupBox2.Controls.Add(UOF_SubjGenderLabel)
        Me.GroupBox2.Controls.Add(UOF_SubjectLabel)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjSocTextBox)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjAgeTextBox)
        Me.GroupBox2.Controls.Add(UOF_SubjAddressLabel)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjectTextBox)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjAddressTextBox)
        Me.GroupBox2.Controls.Add(UOF_SubjCityLabel)
        Me.GroupBox2.Controls.Add(UOF_SubjAgeLabel)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjCityTextBox)
        Me.GroupBox2.Controls.Add(UOF_SubjDOBLabel)
        Me.GroupBox2.Controls.Add(UOF_SubjStateLabel)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjZipTextBox)
        Me.GroupBox2.Controls.Add(Me.UOF_SubjStateTextBox)
        Me.GroupBox2.Controls.Add(UOF_SubjZipLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(18, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(399, 229)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Subject's Information"
        '
        'UOF_SubjGenderComboBox
        '
        Me.UOF_SubjGenderComboBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjGenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjGender", True))
        Me.UOF_SubjGenderComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_SubjGenderComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjGenderComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjGenderComboBox.FormattingEnabled = True
        Me.UOF_SubjGenderComboBox.Items.AddRange(New Object() {"M", "F"})
        Me.UOF_SubjGenderComboBox.Location = New System.Drawing.Point(127, 200)
        Me.UOF_SubjGenderComboBox.Name = "UOF_SubjGenderComboBox"
        Me.UOF_SubjGenderComboBox.Size = New System.Drawing.Size(53, 22)
        Me.UOF_SubjGenderComboBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.UOF_SubjGenderComboBox, "Gender or sex of the subject")
        '
        'btnNames
        '
        Me.btnNames.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNames.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnNames.Image = CType(resources.GetObject("btnNames.Image"), System.Drawing.Image)
        Me.btnNames.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNames.Location = New System.Drawing.Point(189, 14)
        Me.btnNames.Name = "btnNames"
        Me.btnNames.Size = New System.Drawing.Size(155, 24)
        Me.btnNames.TabIndex = 41
        Me.btnNames.Text = "Edit Name information"
        Me.btnNames.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnNames, "Open the LE NameBase interface to enable the insertion of name information.")
        Me.btnNames.UseVisualStyleBackColor = True
        '
        'UOF_SubjDOBTextBox
        '
        Me.UOF_SubjDOBTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjDOBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjDOB", True))
        Me.UOF_SubjDOBTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjDOBTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjDOBTextBox.Location = New System.Drawing.Point(127, 70)
        Me.UOF_SubjDOBTextBox.Name = "UOF_SubjDOBTextBox"
        Me.UOF_SubjDOBTextBox.ReadOnly = True
        Me.UOF_SubjDOBTextBox.Size = New System.Drawing.Size(134, 20)
        Me.UOF_SubjDOBTextBox.TabIndex = 39
        Me.UOF_SubjDOBTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjDOBTextBox, "Date of Birth")
        '
        'UOF_SubjPhoneTextBox
        '
        Me.UOF_SubjPhoneTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjPhone", True))
        Me.UOF_SubjPhoneTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjPhoneTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjPhoneTextBox.Location = New System.Drawing.Point(294, 174)
        Me.UOF_SubjPhoneTextBox.Name = "UOF_SubjPhoneTextBox"
        Me.UOF_SubjPhoneTextBox.Size = New System.Drawing.Size(89, 20)
        Me.UOF_SubjPhoneTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.UOF_SubjPhoneTextBox, "Subject's phone #")
        '
        'UOF_SubjSocTextBox
        '
        Me.UOF_SubjSocTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjSocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjSoc", True))
        Me.UOF_SubjSocTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjSocTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjSocTextBox.Location = New System.Drawing.Point(127, 96)
        Me.UOF_SubjSocTextBox.MaxLength = 50
        Me.UOF_SubjSocTextBox.Name = "UOF_SubjSocTextBox"
        Me.UOF_SubjSocTextBox.ReadOnly = True
        Me.UOF_SubjSocTextBox.Size = New System.Drawing.Size(134, 20)
        Me.UOF_SubjSocTextBox.TabIndex = 43
        Me.UOF_SubjSocTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjSocTextBox, "Social security number")
        '
        'UOF_SubjAgeTextBox
        '
        Me.UOF_SubjAgeTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjAgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjAge", True))
        Me.UOF_SubjAgeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjAgeTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjAgeTextBox.Location = New System.Drawing.Point(342, 70)
        Me.UOF_SubjAgeTextBox.Name = "UOF_SubjAgeTextBox"
        Me.UOF_SubjAgeTextBox.ReadOnly = True
        Me.UOF_SubjAgeTextBox.Size = New System.Drawing.Size(41, 20)
        Me.UOF_SubjAgeTextBox.TabIndex = 41
        Me.UOF_SubjAgeTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjAgeTextBox, "Subject's age")
        '
        'UOF_SubjectTextBox
        '
        Me.UOF_SubjectTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Subject", True))
        Me.UOF_SubjectTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjectTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjectTextBox.Location = New System.Drawing.Point(127, 44)
        Me.UOF_SubjectTextBox.MaxLength = 50
        Me.UOF_SubjectTextBox.Name = "UOF_SubjectTextBox"
        Me.UOF_SubjectTextBox.ReadOnly = True
        Me.UOF_SubjectTextBox.Size = New System.Drawing.Size(256, 20)
        Me.UOF_SubjectTextBox.TabIndex = 37
        Me.UOF_SubjectTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjectTextBox, "Subject's last name (Click the 'Edit Name information' button to open the 'LE Nam" & _
                "eBase interface and edit the Subject's name and address information.")
        '
        'UOF_SubjAddressTextBox
        '
        Me.UOF_SubjAddressTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjAddress", True))
        Me.UOF_SubjAddressTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjAddressTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjAddressTextBox.Location = New System.Drawing.Point(127, 122)
        Me.UOF_SubjAddressTextBox.MaxLength = 100
        Me.UOF_SubjAddressTextBox.Name = "UOF_SubjAddressTextBox"
        Me.UOF_SubjAddressTextBox.ReadOnly = True
        Me.UOF_SubjAddressTextBox.Size = New System.Drawing.Size(256, 20)
        Me.UOF_SubjAddressTextBox.TabIndex = 45
        Me.UOF_SubjAddressTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjAddressTextBox, "Home or mailing address")
        '
        'UOF_SubjCityTextBox
        '
        Me.UOF_SubjCityTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjCity", True))
        Me.UOF_SubjCityTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjCityTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjCityTextBox.Location = New System.Drawing.Point(127, 148)
        Me.UOF_SubjCityTextBox.MaxLength = 100
        Me.UOF_SubjCityTextBox.Name = "UOF_SubjCityTextBox"
        Me.UOF_SubjCityTextBox.ReadOnly = True
        Me.UOF_SubjCityTextBox.Size = New System.Drawing.Size(134, 20)
        Me.UOF_SubjCityTextBox.TabIndex = 47
        Me.UOF_SubjCityTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjCityTextBox, "City of residence")
        '
        'UOF_SubjZipTextBox
        '
        Me.UOF_SubjZipTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjZip", True))
        Me.UOF_SubjZipTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjZipTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjZipTextBox.Location = New System.Drawing.Point(127, 174)
        Me.UOF_SubjZipTextBox.MaxLength = 11
        Me.UOF_SubjZipTextBox.Name = "UOF_SubjZipTextBox"
        Me.UOF_SubjZipTextBox.ReadOnly = True
        Me.UOF_SubjZipTextBox.Size = New System.Drawing.Size(70, 20)
        Me.UOF_SubjZipTextBox.TabIndex = 51
        Me.UOF_SubjZipTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjZipTextBox, "Zip code of residence")
        '
        'UOF_SubjStateTextBox
        '
        Me.UOF_SubjStateTextBox.BackColor = System.Drawing.Color.White
        Me.UOF_SubjStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjState", True))
        Me.UOF_SubjStateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_SubjStateTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjStateTextBox.Location = New System.Drawing.Point(344, 148)
        Me.UOF_SubjStateTextBox.MaxLength = 2
        Me.UOF_SubjStateTextBox.Name = "UOF_SubjStateTextBox"
        Me.UOF_SubjStateTextBox.ReadOnly = True
        Me.UOF_SubjStateTextBox.Size = New System.Drawing.Size(39, 20)
        Me.UOF_SubjStateTextBox.TabIndex = 49
        Me.UOF_SubjStateTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.UOF_SubjStateTextBox, "State of residence")
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.btnExamDate)
        Me.TabPage3.Controls.Add(UOF_WaiveTreatmentLabel)
        Me.TabPage3.Controls.Add(Me.UOF_WaiveTreatmentComboBox)
        Me.TabPage3.Controls.Add(UOF_ReqTreatmentLabel)
        Me.TabPage3.Controls.Add(Me.UOF_ReqTreatmentComboBox)
        Me.TabPage3.Controls.Add(UOF_ExaminedLabel)
        Me.TabPage3.Controls.Add(Me.UOF_ExaminedComboBox)
        Me.TabPage3.Controls.Add(UOF_VisInjuryLabel1)
        Me.TabPage3.Controls.Add(Me.UOF_VisInjuryComboBox)
        Me.TabPage3.Controls.Add(Me.UOF_ExamTimeTextBox)
        Me.TabPage3.Controls.Add(UOF_ExamTimeLabel)
        Me.TabPage3.Controls.Add(Me.UOF_ExamLocTextBox)
        Me.TabPage3.Controls.Add(UOF_ExamLocLabel)
        Me.TabPage3.Controls.Add(Me.UOF_PhysicianTextBox)
        Me.TabPage3.Controls.Add(UOF_PhysicianLabel)
        Me.TabPage3.Controls.Add(UOF_TreatmentExplLabel)
        Me.TabPage3.Controls.Add(Me.UOF_TreatmentExplTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(559, 246)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Medical Info"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'btnExamDate
        '
        Me.btnExamDate.BackgroundImage = CType(resources.GetObject("btnExamDate.BackgroundImage"), System.Drawing.Image)
        Me.btnExamDate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnExamDate.Location = New System.Drawing.Point(521, 93)
        Me.btnExamDate.Name = "btnExamDate"
        Me.btnExamDate.Size = New System.Drawing.Size(26, 24)
        Me.btnExamDate.TabIndex = 7
        Me.btnExamDate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnExamDate, "Choose a date for this field from a calendar. ")
        Me.btnExamDate.UseVisualStyleBackColor = True
        '
        'UOF_WaiveTreatmentComboBox
        '
        Me.UOF_WaiveTreatmentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_WaiveTreatment", True))
        Me.UOF_WaiveTreatmentComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_WaiveTreatmentComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_WaiveTreatmentComboBox.FormattingEnabled = True
        Me.UOF_WaiveTreatmentComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_WaiveTreatmentComboBox.Location = New System.Drawing.Point(228, 122)
        Me.UOF_WaiveTreatmentComboBox.Name = "UOF_WaiveTreatmentComboBox"
        Me.UOF_WaiveTreatmentComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_WaiveTreatmentComboBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.UOF_WaiveTreatmentComboBox, "Select Yes or No")
        '
        'UOF_ReqTreatmentComboBox
        '
        Me.UOF_ReqTreatmentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ReqTreatment", True))
        Me.UOF_ReqTreatmentComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_ReqTreatmentComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ReqTreatmentComboBox.FormattingEnabled = True
        Me.UOF_ReqTreatmentComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_ReqTreatmentComboBox.Location = New System.Drawing.Point(228, 95)
        Me.UOF_ReqTreatmentComboBox.Name = "UOF_ReqTreatmentComboBox"
        Me.UOF_ReqTreatmentComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_ReqTreatmentComboBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.UOF_ReqTreatmentComboBox, "Select Yes or No")
        '
        'UOF_ExaminedComboBox
        '
        Me.UOF_ExaminedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Examined", True))
        Me.UOF_ExaminedComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_ExaminedComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ExaminedComboBox.FormattingEnabled = True
        Me.UOF_ExaminedComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_ExaminedComboBox.Location = New System.Drawing.Point(228, 69)
        Me.UOF_ExaminedComboBox.Name = "UOF_ExaminedComboBox"
        Me.UOF_ExaminedComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_ExaminedComboBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.UOF_ExaminedComboBox, "Select Yes or No")
        '
        'UOF_VisInjuryComboBox
        '
        Me.UOF_VisInjuryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_VisInjury", True))
        Me.UOF_VisInjuryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_VisInjuryComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_VisInjuryComboBox.FormattingEnabled = True
        Me.UOF_VisInjuryComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_VisInjuryComboBox.Location = New System.Drawing.Point(228, 42)
        Me.UOF_VisInjuryComboBox.Name = "UOF_VisInjuryComboBox"
        Me.UOF_VisInjuryComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_VisInjuryComboBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.UOF_VisInjuryComboBox, "Select Yes or No")
        '
        'UOF_ExamTimeTextBox
        '
        Me.UOF_ExamTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ExamTime", True))
        Me.UOF_ExamTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ExamTimeTextBox.Location = New System.Drawing.Point(419, 95)
        Me.UOF_ExamTimeTextBox.Name = "UOF_ExamTimeTextBox"
        Me.UOF_ExamTimeTextBox.Size = New System.Drawing.Size(97, 20)
        Me.UOF_ExamTimeTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.UOF_ExamTimeTextBox, "date and time of the examination in '##/##/## 00:00 PM' format")
        '
        'UOF_ExamLocTextBox
        '
        Me.UOF_ExamLocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ExamLoc", True))
        Me.UOF_ExamLocTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ExamLocTextBox.Location = New System.Drawing.Point(419, 68)
        Me.UOF_ExamLocTextBox.MaxLength = 50
        Me.UOF_ExamLocTextBox.Name = "UOF_ExamLocTextBox"
        Me.UOF_ExamLocTextBox.Size = New System.Drawing.Size(128, 20)
        Me.UOF_ExamLocTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.UOF_ExamLocTextBox, "Location of the medical exam")
        '
        'UOF_PhysicianTextBox
        '
        Me.UOF_PhysicianTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Physician", True))
        Me.UOF_PhysicianTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_PhysicianTextBox.Location = New System.Drawing.Point(419, 42)
        Me.UOF_PhysicianTextBox.MaxLength = 50
        Me.UOF_PhysicianTextBox.Name = "UOF_PhysicianTextBox"
        Me.UOF_PhysicianTextBox.Size = New System.Drawing.Size(128, 20)
        Me.UOF_PhysicianTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.UOF_PhysicianTextBox, "Name of the physician that examined the subject")
        '
        'UOF_TreatmentExplTextBox
        '
        Me.UOF_TreatmentExplTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_TreatmentExpl", True))
        Me.UOF_TreatmentExplTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_TreatmentExplTextBox.Location = New System.Drawing.Point(228, 149)
        Me.UOF_TreatmentExplTextBox.Multiline = True
        Me.UOF_TreatmentExplTextBox.Name = "UOF_TreatmentExplTextBox"
        Me.UOF_TreatmentExplTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UOF_TreatmentExplTextBox.Size = New System.Drawing.Size(319, 68)
        Me.UOF_TreatmentExplTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.UOF_TreatmentExplTextBox, "Explain the treatment given by the veterinarian.")
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.UOF_NumOfBitesTextBox)
        Me.TabPage4.Controls.Add(Me.UOF_VetTextBox)
        Me.TabPage4.Controls.Add(UOF_ApprOffLeashLabel)
        Me.TabPage4.Controls.Add(Me.UOF_ApprOffLeashComboBox)
        Me.TabPage4.Controls.Add(UOF_ContOnLeashLabel)
        Me.TabPage4.Controls.Add(Me.UOF_ContOnLeashComboBox)
        Me.TabPage4.Controls.Add(UOF_VerbalGivenLabel)
        Me.TabPage4.Controls.Add(Me.UOF_VerbalGivenComboBox)
        Me.TabPage4.Controls.Add(UOF_K9ObeyedLabel)
        Me.TabPage4.Controls.Add(Me.UOF_K9ObeyedComboBox)
        Me.TabPage4.Controls.Add(UOF_K9AssaultedLabel)
        Me.TabPage4.Controls.Add(Me.UOF_K9AssaultedComboBox)
        Me.TabPage4.Controls.Add(UOF_K9InjuredLabel)
        Me.TabPage4.Controls.Add(Me.UOF_K9InjuredComboBox)
        Me.TabPage4.Controls.Add(UOF_VetLabel)
        Me.TabPage4.Controls.Add(UOF_SubjActionsLabel)
        Me.TabPage4.Controls.Add(UOF_K9InjuriesLabel)
        Me.TabPage4.Controls.Add(Me.UOF_SubjActionsTextBox)
        Me.TabPage4.Controls.Add(Me.UOF_K9InjuriesTextBox)
        Me.TabPage4.Controls.Add(UOF_K9TreatCostLabel)
        Me.TabPage4.Controls.Add(Me.UOF_K9TreatCostTextBox)
        Me.TabPage4.Controls.Add(UOF_NumOfBitesLabel)
        Me.TabPage4.Controls.Add(Me.UOF_ReasonNoVerbalTextBox)
        Me.TabPage4.Controls.Add(UOF_ReasonNoVerbalLabel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(559, 246)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "K-9 Engagement"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'UOF_NumOfBitesTextBox
        '
        Me.UOF_NumOfBitesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_NumOfBites", True))
        Me.UOF_NumOfBitesTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_NumOfBitesTextBox.Location = New System.Drawing.Point(193, 59)
        Me.UOF_NumOfBitesTextBox.Name = "UOF_NumOfBitesTextBox"
        Me.UOF_NumOfBitesTextBox.Size = New System.Drawing.Size(70, 20)
        Me.UOF_NumOfBitesTextBox.TabIndex = 2
        Me.UOF_NumOfBitesTextBox.Text = "0"
        '
        'UOF_VetTextBox
        '
        Me.UOF_VetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Vet", True))
        Me.UOF_VetTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_VetTextBox.Location = New System.Drawing.Point(426, 82)
        Me.UOF_VetTextBox.Name = "UOF_VetTextBox"
        Me.UOF_VetTextBox.Size = New System.Drawing.Size(123, 20)
        Me.UOF_VetTextBox.TabIndex = 7
        '
        'UOF_ApprOffLeashComboBox
        '
        Me.UOF_ApprOffLeashComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ApprOffLeash", True))
        Me.UOF_ApprOffLeashComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_ApprOffLeashComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ApprOffLeashComboBox.FormattingEnabled = True
        Me.UOF_ApprOffLeashComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_ApprOffLeashComboBox.Location = New System.Drawing.Point(193, 7)
        Me.UOF_ApprOffLeashComboBox.MaxDropDownItems = 15
        Me.UOF_ApprOffLeashComboBox.Name = "UOF_ApprOffLeashComboBox"
        Me.UOF_ApprOffLeashComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_ApprOffLeashComboBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.UOF_ApprOffLeashComboBox, "Select Yes or No")
        '
        'UOF_ContOnLeashComboBox
        '
        Me.UOF_ContOnLeashComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ContOnLeash", True))
        Me.UOF_ContOnLeashComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_ContOnLeashComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ContOnLeashComboBox.FormattingEnabled = True
        Me.UOF_ContOnLeashComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_ContOnLeashComboBox.Location = New System.Drawing.Point(193, 33)
        Me.UOF_ContOnLeashComboBox.MaxDropDownItems = 15
        Me.UOF_ContOnLeashComboBox.Name = "UOF_ContOnLeashComboBox"
        Me.UOF_ContOnLeashComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_ContOnLeashComboBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.UOF_ContOnLeashComboBox, "Select Yes or No")
        '
        'UOF_VerbalGivenComboBox
        '
        Me.UOF_VerbalGivenComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_VerbalGiven", True))
        Me.UOF_VerbalGivenComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_VerbalGivenComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_VerbalGivenComboBox.FormattingEnabled = True
        Me.UOF_VerbalGivenComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_VerbalGivenComboBox.Location = New System.Drawing.Point(479, 106)
        Me.UOF_VerbalGivenComboBox.MaxDropDownItems = 15
        Me.UOF_VerbalGivenComboBox.Name = "UOF_VerbalGivenComboBox"
        Me.UOF_VerbalGivenComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_VerbalGivenComboBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.UOF_VerbalGivenComboBox, "Select Yes or No")
        '
        'UOF_K9ObeyedComboBox
        '
        Me.UOF_K9ObeyedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_K9Obeyed", True))
        Me.UOF_K9ObeyedComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_K9ObeyedComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_K9ObeyedComboBox.FormattingEnabled = True
        Me.UOF_K9ObeyedComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_K9ObeyedComboBox.Location = New System.Drawing.Point(193, 83)
        Me.UOF_K9ObeyedComboBox.MaxDropDownItems = 15
        Me.UOF_K9ObeyedComboBox.Name = "UOF_K9ObeyedComboBox"
        Me.UOF_K9ObeyedComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_K9ObeyedComboBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.UOF_K9ObeyedComboBox, "Select Yes or No")
        '
        'UOF_K9AssaultedComboBox
        '
        Me.UOF_K9AssaultedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_K9Assaulted", True))
        Me.UOF_K9AssaultedComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_K9AssaultedComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_K9AssaultedComboBox.FormattingEnabled = True
        Me.UOF_K9AssaultedComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_K9AssaultedComboBox.Location = New System.Drawing.Point(426, 7)
        Me.UOF_K9AssaultedComboBox.MaxDropDownItems = 15
        Me.UOF_K9AssaultedComboBox.Name = "UOF_K9AssaultedComboBox"
        Me.UOF_K9AssaultedComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_K9AssaultedComboBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.UOF_K9AssaultedComboBox, "Select Yes or No")
        '
        'UOF_K9InjuredComboBox
        '
        Me.UOF_K9InjuredComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_K9Injured", True))
        Me.UOF_K9InjuredComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UOF_K9InjuredComboBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_K9InjuredComboBox.FormattingEnabled = True
        Me.UOF_K9InjuredComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.UOF_K9InjuredComboBox.Location = New System.Drawing.Point(426, 33)
        Me.UOF_K9InjuredComboBox.MaxDropDownItems = 15
        Me.UOF_K9InjuredComboBox.Name = "UOF_K9InjuredComboBox"
        Me.UOF_K9InjuredComboBox.Size = New System.Drawing.Size(70, 22)
        Me.UOF_K9InjuredComboBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.UOF_K9InjuredComboBox, "Select Yes or No")
        '
        'UOF_SubjActionsTextBox
        '
        Me.UOF_SubjActionsTextBox.AcceptsReturn = True
        Me.UOF_SubjActionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_SubjActions", True))
        Me.UOF_SubjActionsTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_SubjActionsTextBox.Location = New System.Drawing.Point(39, 170)
        Me.UOF_SubjActionsTextBox.Multiline = True
        Me.UOF_SubjActionsTextBox.Name = "UOF_SubjActionsTextBox"
        Me.UOF_SubjActionsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UOF_SubjActionsTextBox.Size = New System.Drawing.Size(510, 23)
        Me.UOF_SubjActionsTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.UOF_SubjActionsTextBox, "Explain the actions that led the handler to involve the K-9 forcefully")
        '
        'UOF_K9InjuriesTextBox
        '
        Me.UOF_K9InjuriesTextBox.AcceptsReturn = True
        Me.UOF_K9InjuriesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_K9Injuries", True))
        Me.UOF_K9InjuriesTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_K9InjuriesTextBox.Location = New System.Drawing.Point(39, 128)
        Me.UOF_K9InjuriesTextBox.Multiline = True
        Me.UOF_K9InjuriesTextBox.Name = "UOF_K9InjuriesTextBox"
        Me.UOF_K9InjuriesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UOF_K9InjuriesTextBox.Size = New System.Drawing.Size(224, 23)
        Me.UOF_K9InjuriesTextBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.UOF_K9InjuriesTextBox, "List known K-9 injuries")
        '
        'UOF_K9TreatCostTextBox
        '
        Me.UOF_K9TreatCostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_K9TreatCost", True))
        Me.UOF_K9TreatCostTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_K9TreatCostTextBox.Location = New System.Drawing.Point(426, 58)
        Me.UOF_K9TreatCostTextBox.Name = "UOF_K9TreatCostTextBox"
        Me.UOF_K9TreatCostTextBox.Size = New System.Drawing.Size(123, 20)
        Me.UOF_K9TreatCostTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.UOF_K9TreatCostTextBox, "Costs incurred in treating the K-9")
        '
        'UOF_ReasonNoVerbalTextBox
        '
        Me.UOF_ReasonNoVerbalTextBox.AcceptsReturn = True
        Me.UOF_ReasonNoVerbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_ReasonNoVerbal", True))
        Me.UOF_ReasonNoVerbalTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_ReasonNoVerbalTextBox.Location = New System.Drawing.Point(39, 213)
        Me.UOF_ReasonNoVerbalTextBox.Multiline = True
        Me.UOF_ReasonNoVerbalTextBox.Name = "UOF_ReasonNoVerbalTextBox"
        Me.UOF_ReasonNoVerbalTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UOF_ReasonNoVerbalTextBox.Size = New System.Drawing.Size(510, 25)
        Me.UOF_ReasonNoVerbalTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.UOF_ReasonNoVerbalTextBox, "If no verbal warning was given prioer to the engagement of the K-9, explain why")
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.AlphaGradientPanel1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(559, 246)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Narrative"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'AlphaGradientPanel1
        '
        Me.AlphaGradientPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlphaGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel1.Border = True
        Me.AlphaGradientPanel1.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha1)
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha2)
        Me.AlphaGradientPanel1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel1.Controls.Add(Me.AlphaGradientPanel2)
        Me.AlphaGradientPanel1.Controls.Add(Me.UOF_NarrativeTextBox)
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
        Me.AlphaGradientPanel1.ImagePosition = BlueActivity.Controls.ImagePosition.Centre
        Me.AlphaGradientPanel1.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel1.Location = New System.Drawing.Point(13, 19)
        Me.AlphaGradientPanel1.Name = "AlphaGradientPanel1"
        Me.AlphaGradientPanel1.Rounded = True
        Me.AlphaGradientPanel1.Size = New System.Drawing.Size(528, 207)
        Me.AlphaGradientPanel1.TabIndex = 74
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha1.Parent = Me.AlphaGradientPanel1
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = 255
        Me.ColorWithAlpha2.Color = System.Drawing.Color.White
        Me.ColorWithAlpha2.Parent = Me.AlphaGradientPanel1
        '
        'AlphaGradientPanel2
        '
        Me.AlphaGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel2.Border = True
        Me.AlphaGradientPanel2.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel2.Colors.Add(Me.ColorWithAlpha3)
        Me.AlphaGradientPanel2.Colors.Add(Me.ColorWithAlpha4)
        Me.AlphaGradientPanel2.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel2.Controls.Add(Me.btnImportNarrative)
        Me.AlphaGradientPanel2.Controls.Add(Me.btnGrammerCheck)
        Me.AlphaGradientPanel2.Controls.Add(Me.btnSpellChecker)
        Me.AlphaGradientPanel2.Controls.Add(Me.Label3)
        Me.AlphaGradientPanel2.CornerRadius = 20
        Me.AlphaGradientPanel2.Corners = CType(3, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.AlphaGradientPanel2.Gradient = True
        Me.AlphaGradientPanel2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel2.GradientOffset = 1.0!
        Me.AlphaGradientPanel2.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel2.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel2.Grayscale = False
        Me.AlphaGradientPanel2.Image = Nothing
        Me.AlphaGradientPanel2.ImageAlpha = 75
        Me.AlphaGradientPanel2.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel2.ImagePosition = BlueActivity.Controls.ImagePosition.Centre
        Me.AlphaGradientPanel2.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel2.Location = New System.Drawing.Point(0, 0)
        Me.AlphaGradientPanel2.Name = "AlphaGradientPanel2"
        Me.AlphaGradientPanel2.Rounded = True
        Me.AlphaGradientPanel2.Size = New System.Drawing.Size(528, 30)
        Me.AlphaGradientPanel2.TabIndex = 0
        '
        'ColorWithAlpha3
        '
        Me.ColorWithAlpha3.Alpha = 255
        Me.ColorWithAlpha3.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha3.Parent = Me.AlphaGradientPanel2
        '
        'ColorWithAlpha4
        '
        Me.ColorWithAlpha4.Alpha = 255
        Me.ColorWithAlpha4.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha4.Parent = Me.AlphaGradientPanel2
        '
        'btnImportNarrative
        '
        Me.btnImportNarrative.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportNarrative.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnImportNarrative.Image = CType(resources.GetObject("btnImportNarrative.Image"), System.Drawing.Image)
        Me.btnImportNarrative.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportNarrative.Location = New System.Drawing.Point(90, 2)
        Me.btnImportNarrative.Name = "btnImportNarrative"
        Me.btnImportNarrative.Size = New System.Drawing.Size(242, 23)
        Me.btnImportNarrative.TabIndex = 7
        Me.btnImportNarrative.Text = "Import Narrative from Usage Report"
        Me.btnImportNarrative.UseVisualStyleBackColor = True
        '
        'btnGrammerCheck
        '
        Me.btnGrammerCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGrammerCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrammerCheck.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnGrammerCheck.Image = CType(resources.GetObject("btnGrammerCheck.Image"), System.Drawing.Image)
        Me.btnGrammerCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrammerCheck.Location = New System.Drawing.Point(431, 2)
        Me.btnGrammerCheck.Name = "btnGrammerCheck"
        Me.btnGrammerCheck.Size = New System.Drawing.Size(82, 23)
        Me.btnGrammerCheck.TabIndex = 6
        Me.btnGrammerCheck.Text = "Grammar"
        Me.btnGrammerCheck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnGrammerCheck, "Check the grammar of the narrative text")
        Me.btnGrammerCheck.UseVisualStyleBackColor = True
        '
        'btnSpellChecker
        '
        Me.btnSpellChecker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSpellChecker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpellChecker.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnSpellChecker.Image = CType(resources.GetObject("btnSpellChecker.Image"), System.Drawing.Image)
        Me.btnSpellChecker.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpellChecker.Location = New System.Drawing.Point(351, 2)
        Me.btnSpellChecker.Name = "btnSpellChecker"
        Me.btnSpellChecker.Size = New System.Drawing.Size(75, 23)
        Me.btnSpellChecker.TabIndex = 5
        Me.btnSpellChecker.Text = "Spelling"
        Me.btnSpellChecker.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnSpellChecker, "Check the spelling of the narrative text")
        Me.btnSpellChecker.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(13, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 25)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Narrative"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UOF_NarrativeTextBox
        '
        Me.UOF_NarrativeTextBox.AcceptsReturn = True
        Me.UOF_NarrativeTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UOF_NarrativeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFBindingSource, "UOF_Narrative", True))
        Me.UOF_NarrativeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOF_NarrativeTextBox.ForeColor = System.Drawing.Color.Black
        Me.UOF_NarrativeTextBox.Location = New System.Drawing.Point(16, 47)
        Me.UOF_NarrativeTextBox.Multiline = True
        Me.UOF_NarrativeTextBox.Name = "UOF_NarrativeTextBox"
        Me.UOF_NarrativeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UOF_NarrativeTextBox.Size = New System.Drawing.Size(497, 147)
        Me.UOF_NarrativeTextBox.TabIndex = 73
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DsTngReport_UOFreport"
        ReportDataSource1.Value = Me.UOFreportBindingSource
        ReportDataSource2.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource2.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUOF.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 28)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(615, 288)
        Me.ReportViewer1.TabIndex = 97
        Me.ReportViewer1.Visible = False
        '
        'UOFofficersDataGridView
        '
        Me.UOFofficersDataGridView.AutoGenerateColumns = False
        Me.UOFofficersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3})
        Me.UOFofficersDataGridView.DataSource = Me.UOFofficersBindingSource
        Me.UOFofficersDataGridView.Location = New System.Drawing.Point(336, 29)
        Me.UOFofficersDataGridView.Name = "UOFofficersDataGridView"
        Me.UOFofficersDataGridView.Size = New System.Drawing.Size(254, 75)
        Me.UOFofficersDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UOFoff_Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Officer's Name"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "UOFoff_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "UOFoff_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "UOF_ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "UOF_ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'UOFofficersBindingSource
        '
        Me.UOFofficersBindingSource.DataMember = "UOFUOFofficers"
        Me.UOFofficersBindingSource.DataSource = Me.UOFBindingSource
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.UOFoff_NameTextBox)
        Me.GroupBox3.Controls.Add(Me.btnSaveOfficer)
        Me.GroupBox3.Controls.Add(Me.UOF_IDTextBox1)
        Me.GroupBox3.Controls.Add(Me.UOFoff_IDTextBox)
        Me.GroupBox3.Controls.Add(Me.btnDeleteOfficer)
        Me.GroupBox3.Controls.Add(UOFoff_NameLabel)
        Me.GroupBox3.Controls.Add(Me.btnAddOfficer)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(18, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(312, 82)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Officers involved"
        '
        'UOFoff_NameTextBox
        '
        Me.UOFoff_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFofficersBindingSource, "UOFoff_Name", True))
        Me.UOFoff_NameTextBox.Enabled = False
        Me.UOFoff_NameTextBox.Location = New System.Drawing.Point(110, 52)
        Me.UOFoff_NameTextBox.Name = "UOFoff_NameTextBox"
        Me.UOFoff_NameTextBox.Size = New System.Drawing.Size(176, 21)
        Me.UOFoff_NameTextBox.TabIndex = 10
        '
        'btnSaveOfficer
        '
        Me.btnSaveOfficer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveOfficer.Image = CType(resources.GetObject("btnSaveOfficer.Image"), System.Drawing.Image)
        Me.btnSaveOfficer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveOfficer.Location = New System.Drawing.Point(6, 20)
        Me.btnSaveOfficer.Name = "btnSaveOfficer"
        Me.btnSaveOfficer.Size = New System.Drawing.Size(59, 23)
        Me.btnSaveOfficer.TabIndex = 12
        Me.btnSaveOfficer.Text = "Save"
        Me.btnSaveOfficer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveOfficer.UseVisualStyleBackColor = True
        '
        'UOF_IDTextBox1
        '
        Me.UOF_IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFofficersBindingSource, "UOF_ID", True))
        Me.UOF_IDTextBox1.Location = New System.Drawing.Point(234, 52)
        Me.UOF_IDTextBox1.Name = "UOF_IDTextBox1"
        Me.UOF_IDTextBox1.ReadOnly = True
        Me.UOF_IDTextBox1.Size = New System.Drawing.Size(10, 21)
        Me.UOF_IDTextBox1.TabIndex = 11
        Me.UOF_IDTextBox1.TabStop = False
        '
        'UOFoff_IDTextBox
        '
        Me.UOFoff_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UOFofficersBindingSource, "UOFoff_ID", True))
        Me.UOFoff_IDTextBox.Location = New System.Drawing.Point(250, 52)
        Me.UOFoff_IDTextBox.Name = "UOFoff_IDTextBox"
        Me.UOFoff_IDTextBox.ReadOnly = True
        Me.UOFoff_IDTextBox.Size = New System.Drawing.Size(10, 21)
        Me.UOFoff_IDTextBox.TabIndex = 9
        Me.UOFoff_IDTextBox.TabStop = False
        '
        'btnDeleteOfficer
        '
        Me.btnDeleteOfficer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteOfficer.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteOfficer.Image = CType(resources.GetObject("btnDeleteOfficer.Image"), System.Drawing.Image)
        Me.btnDeleteOfficer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteOfficer.Location = New System.Drawing.Point(183, 20)
        Me.btnDeleteOfficer.Name = "btnDeleteOfficer"
        Me.btnDeleteOfficer.Size = New System.Drawing.Size(103, 23)
        Me.btnDeleteOfficer.TabIndex = 8
        Me.btnDeleteOfficer.Text = "Delete Officer"
        Me.btnDeleteOfficer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnDeleteOfficer, "Delete the currently selected officer's name from the list")
        Me.btnDeleteOfficer.UseVisualStyleBackColor = True
        '
        'btnAddOfficer
        '
        Me.btnAddOfficer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddOfficer.ForeColor = System.Drawing.Color.Blue
        Me.btnAddOfficer.Location = New System.Drawing.Point(71, 20)
        Me.btnAddOfficer.Name = "btnAddOfficer"
        Me.btnAddOfficer.Size = New System.Drawing.Size(106, 23)
        Me.btnAddOfficer.TabIndex = 7
        Me.btnAddOfficer.TabStop = False
        Me.btnAddOfficer.Text = "Add New Officer"
        Me.ToolTip1.SetToolTip(Me.btnAddOfficer, "Add a new officer to the list of officers that were involved in the incident")
        Me.btnAddOfficer.UseVisualStyleBackColor = True
        '
        'ColorWithAlpha5
        '
        Me.ColorWithAlpha5.Alpha = 255
        Me.ColorWithAlpha5.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha5.Parent = Nothing
        '
        'ColorWithAlpha6
        '
        Me.ColorWithAlpha6.Alpha = 255
        Me.ColorWithAlpha6.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha6.Parent = Nothing
        '
        'UOFBindingNavigator
        '
        Me.UOFBindingNavigator.AddNewItem = Nothing
        Me.UOFBindingNavigator.BindingSource = Me.UOFBindingSource
        Me.UOFBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UOFBindingNavigator.DeleteItem = Nothing
        Me.UOFBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.ToolStripSeparator1, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddUOF, Me.BindingNavigatorSeparator2, Me.UOFBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDeleteUOF, Me.BindingNavigatorSeparator, Me.btnUOFreport})
        Me.UOFBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UOFBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UOFBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UOFBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UOFBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UOFBindingNavigator.Name = "UOFBindingNavigator"
        Me.UOFBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UOFBindingNavigator.Size = New System.Drawing.Size(621, 25)
        Me.UOFBindingNavigator.TabIndex = 1
        Me.UOFBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnExit.ToolTipText = "Save"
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
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(25, 21)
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
        'btnAddUOF
        '
        Me.btnAddUOF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddUOF.ForeColor = System.Drawing.Color.Blue
        Me.btnAddUOF.Image = CType(resources.GetObject("btnAddUOF.Image"), System.Drawing.Image)
        Me.btnAddUOF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddUOF.Name = "btnAddUOF"
        Me.btnAddUOF.Size = New System.Drawing.Size(116, 22)
        Me.btnAddUOF.Text = "Add New Report"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'UOFBindingNavigatorSaveItem
        '
        Me.UOFBindingNavigatorSaveItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOFBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.UOFBindingNavigatorSaveItem.Image = CType(resources.GetObject("UOFBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UOFBindingNavigatorSaveItem.Name = "UOFBindingNavigatorSaveItem"
        Me.UOFBindingNavigatorSaveItem.Size = New System.Drawing.Size(53, 22)
        Me.UOFBindingNavigatorSaveItem.Text = "Save"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteUOF
        '
        Me.btnDeleteUOF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteUOF.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteUOF.Image = CType(resources.GetObject("btnDeleteUOF.Image"), System.Drawing.Image)
        Me.btnDeleteUOF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteUOF.Name = "btnDeleteUOF"
        Me.btnDeleteUOF.Size = New System.Drawing.Size(63, 22)
        Me.btnDeleteUOF.Text = "Delete"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnUOFreport
        '
        Me.btnUOFreport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUOFreport.ForeColor = System.Drawing.Color.Blue
        Me.btnUOFreport.Image = CType(resources.GetObject("btnUOFreport.Image"), System.Drawing.Image)
        Me.btnUOFreport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUOFreport.Name = "btnUOFreport"
        Me.btnUOFreport.Size = New System.Drawing.Size(93, 22)
        Me.btnUOFreport.Text = "View Report"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'UOFTableAdapter
        '
        Me.UOFTableAdapter.ClearBeforeFill = True
        '
        'UOFofficersTableAdapter
        '
        Me.UOFofficersTableAdapter.ClearBeforeFill = True
        '
        'UOFreportTableAdapter
        '
        Me.UOFreportTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'UOF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(621, 467)
        Me.ControlBox = False
        Me.Controls.Add(Me.UOFBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "UOF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Use of Force Report"
        CType(Me.UOFreportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.UOFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.AlphaGradientPanel1, System.Windows.Forms.Control).ResumeLayout(False)
        CType(Me.AlphaGradientPanel1, System.Windows.Forms.Control).PerformLayout()
        CType(Me.AlphaGradientPanel2, System.Windows.Forms.Control).ResumeLayout(False)
        CType(Me.UOFofficersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UOFofficersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.UOFBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UOFBindingNavigator.ResumeLayout(False)
        Me.UOFBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
