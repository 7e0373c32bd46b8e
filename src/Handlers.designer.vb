Partial Class Handlers
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Acct_LevelLabel1 As System.Windows.Forms.Label
        Dim Acct_PassLabel As System.Windows.Forms.Label
        Dim Acct_UsernameLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DOBLabel As System.Windows.Forms.Label
        Dim Handler_AddressLabel As System.Windows.Forms.Label
        Dim Handler_BadgeLabel As System.Windows.Forms.Label
        Dim Handler_CellLabel As System.Windows.Forms.Label
        Dim Handler_CertStateLabel As System.Windows.Forms.Label
        Dim Handler_CityLabel As System.Windows.Forms.Label
        Dim Handler_ContactPhoneLabel As System.Windows.Forms.Label
        Dim Handler_DefaultK9Label As System.Windows.Forms.Label
        Dim Handler_EmergContactLabel As System.Windows.Forms.Label
        Dim Handler_HphoneLabel As System.Windows.Forms.Label
        Dim Handler_InfoLabel As System.Windows.Forms.Label
        Dim Handler_IsOfficerLabel As System.Windows.Forms.Label
        Dim Handler_LastLogLabel As System.Windows.Forms.Label
        Dim Handler_PagerIDLabel As System.Windows.Forms.Label
        Dim Handler_PagerNumLabel As System.Windows.Forms.Label
        Dim Handler_StartDateLabel As System.Windows.Forms.Label
        Dim Handler_WorkCityLabel As System.Windows.Forms.Label
        Dim Handler_WphoneLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Handlers))
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        ReportDataSource1 = New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource2 = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.HandlerinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lnkClose = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnPhotos = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Acct_UsernameTextBox = New System.Windows.Forms.TextBox
        Me.Acct_PassTextBox = New System.Windows.Forms.TextBox
        Me.Acct_LevelComboBox = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Handler_InfoTextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Handler_DistrictTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnManageK9 = New System.Windows.Forms.Button
        Me.Handler_DefaultK9TextBox = New System.Windows.Forms.TextBox
        Me.Handler_LastLogTextBox = New System.Windows.Forms.TextBox
        Me.Handler_DOBTextBox = New System.Windows.Forms.TextBox
        Me.Handler_StartDateTextBox = New System.Windows.Forms.TextBox
        Me.Handler_InfoTextBox = New System.Windows.Forms.TextBox
        Me.Handler_CertStateComboBox = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Handler_IsOfficerCheckBox = New System.Windows.Forms.CheckBox
        Me.Handler_RankTextBox = New System.Windows.Forms.TextBox
        Me.Handler_BadgeTextBox = New System.Windows.Forms.TextBox
        Me.Handler_WorkCityTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Handler_CityTextBox = New System.Windows.Forms.ComboBox
        Me.Handler_AddressTextBox = New System.Windows.Forms.TextBox
        Me.Handler_WphoneTextBox = New System.Windows.Forms.TextBox
        Me.Handler_CellTextBox = New System.Windows.Forms.TextBox
        Me.Handler_PagerNumTextBox = New System.Windows.Forms.TextBox
        Me.Handler_PagerIDTextBox = New System.Windows.Forms.TextBox
        Me.Handler_HphoneTextBox = New System.Windows.Forms.TextBox
        Me.Handler_ContactPhoneTextBox = New System.Windows.Forms.TextBox
        Me.Handler_EmergContactTextBox = New System.Windows.Forms.TextBox
        Me.HandlerinfoDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteSelectedRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.HandlerinfoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnAddHandler = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.HandlerinfoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteHandler = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReport = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.HandlerinfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.handlerinfoTableAdapter
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
        Handler_InfoLabel = New System.Windows.Forms.Label
        Handler_BadgeLabel = New System.Windows.Forms.Label
        DOBLabel = New System.Windows.Forms.Label
        Handler_StartDateLabel = New System.Windows.Forms.Label
        Handler_HphoneLabel = New System.Windows.Forms.Label
        Handler_IsOfficerLabel = New System.Windows.Forms.Label
        Handler_CertStateLabel = New System.Windows.Forms.Label
        Handler_AddressLabel = New System.Windows.Forms.Label
        Handler_CityLabel = New System.Windows.Forms.Label
        Handler_PagerNumLabel = New System.Windows.Forms.Label
        Handler_PagerIDLabel = New System.Windows.Forms.Label
        Handler_WphoneLabel = New System.Windows.Forms.Label
        Handler_WorkCityLabel = New System.Windows.Forms.Label
        Handler_EmergContactLabel = New System.Windows.Forms.Label
        Handler_ContactPhoneLabel = New System.Windows.Forms.Label
        Handler_CellLabel = New System.Windows.Forms.Label
        Acct_PassLabel = New System.Windows.Forms.Label
        Acct_UsernameLabel = New System.Windows.Forms.Label
        Acct_LevelLabel1 = New System.Windows.Forms.Label
        Handler_LastLogLabel = New System.Windows.Forms.Label
        Handler_DefaultK9Label = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        CType(Me.HandlerinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.HandlerinfoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.HandlerinfoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HandlerinfoBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Handler_InfoLabel
        '
        Handler_InfoLabel.AutoSize = True
        Handler_InfoLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_InfoLabel.Location = New System.Drawing.Point(3, 28)
        Handler_InfoLabel.Name = "Handler_InfoLabel"
        Handler_InfoLabel.Size = New System.Drawing.Size(79, 14)
        Handler_InfoLabel.TabIndex = 0
        Handler_InfoLabel.Text = "Person's Name"
        '
        'Handler_BadgeLabel
        '
        Handler_BadgeLabel.AutoSize = True
        Handler_BadgeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_BadgeLabel.Location = New System.Drawing.Point(3, 54)
        Handler_BadgeLabel.Name = "Handler_BadgeLabel"
        Handler_BadgeLabel.Size = New System.Drawing.Size(77, 14)
        Handler_BadgeLabel.TabIndex = 2
        Handler_BadgeLabel.Text = "Badge #/ Rank"
        '
        'DOBLabel
        '
        DOBLabel.AutoSize = True
        DOBLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DOBLabel.Location = New System.Drawing.Point(186, 80)
        DOBLabel.Name = "DOBLabel"
        DOBLabel.Size = New System.Drawing.Size(29, 14)
        DOBLabel.TabIndex = 6
        DOBLabel.Text = "DOB"
        '
        'Handler_StartDateLabel
        '
        Handler_StartDateLabel.AutoSize = True
        Handler_StartDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_StartDateLabel.Location = New System.Drawing.Point(31, 77)
        Handler_StartDateLabel.Name = "Handler_StartDateLabel"
        Handler_StartDateLabel.Size = New System.Drawing.Size(51, 14)
        Handler_StartDateLabel.TabIndex = 10
        Handler_StartDateLabel.Text = "Hire Date"
        '
        'Handler_HphoneLabel
        '
        Handler_HphoneLabel.AutoSize = True
        Handler_HphoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_HphoneLabel.Location = New System.Drawing.Point(45, 76)
        Handler_HphoneLabel.Name = "Handler_HphoneLabel"
        Handler_HphoneLabel.Size = New System.Drawing.Size(70, 14)
        Handler_HphoneLabel.TabIndex = 12
        Handler_HphoneLabel.Text = "Home  phone"
        '
        'Handler_IsOfficerLabel
        '
        Handler_IsOfficerLabel.AutoSize = True
        Handler_IsOfficerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_IsOfficerLabel.Location = New System.Drawing.Point(300, 65)
        Handler_IsOfficerLabel.Name = "Handler_IsOfficerLabel"
        Handler_IsOfficerLabel.Size = New System.Drawing.Size(0, 14)
        Handler_IsOfficerLabel.TabIndex = 14
        '
        'Handler_CertStateLabel
        '
        Handler_CertStateLabel.AutoSize = True
        Handler_CertStateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_CertStateLabel.Location = New System.Drawing.Point(465, 70)
        Handler_CertStateLabel.Name = "Handler_CertStateLabel"
        Handler_CertStateLabel.Size = New System.Drawing.Size(58, 14)
        Handler_CertStateLabel.TabIndex = 16
        Handler_CertStateLabel.Text = "Cert. State"
        '
        'Handler_AddressLabel
        '
        Handler_AddressLabel.AutoSize = True
        Handler_AddressLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_AddressLabel.Location = New System.Drawing.Point(40, 20)
        Handler_AddressLabel.Name = "Handler_AddressLabel"
        Handler_AddressLabel.Size = New System.Drawing.Size(79, 14)
        Handler_AddressLabel.TabIndex = 18
        Handler_AddressLabel.Text = "Home Address"
        '
        'Handler_CityLabel
        '
        Handler_CityLabel.AutoSize = True
        Handler_CityLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_CityLabel.Location = New System.Drawing.Point(92, 47)
        Handler_CityLabel.Name = "Handler_CityLabel"
        Handler_CityLabel.Size = New System.Drawing.Size(25, 14)
        Handler_CityLabel.TabIndex = 20
        Handler_CityLabel.Text = "City"
        '
        'Handler_PagerNumLabel
        '
        Handler_PagerNumLabel.AutoSize = True
        Handler_PagerNumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_PagerNumLabel.Location = New System.Drawing.Point(379, 76)
        Handler_PagerNumLabel.Name = "Handler_PagerNumLabel"
        Handler_PagerNumLabel.Size = New System.Drawing.Size(44, 14)
        Handler_PagerNumLabel.TabIndex = 22
        Handler_PagerNumLabel.Text = "Pager #"
        '
        'Handler_PagerIDLabel
        '
        Handler_PagerIDLabel.AutoSize = True
        Handler_PagerIDLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_PagerIDLabel.Location = New System.Drawing.Point(375, 104)
        Handler_PagerIDLabel.Name = "Handler_PagerIDLabel"
        Handler_PagerIDLabel.Size = New System.Drawing.Size(47, 14)
        Handler_PagerIDLabel.TabIndex = 24
        Handler_PagerIDLabel.Text = "Pager ID"
        '
        'Handler_WphoneLabel
        '
        Handler_WphoneLabel.AutoSize = True
        Handler_WphoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_WphoneLabel.Location = New System.Drawing.Point(358, 20)
        Handler_WphoneLabel.Name = "Handler_WphoneLabel"
        Handler_WphoneLabel.Size = New System.Drawing.Size(65, 14)
        Handler_WphoneLabel.TabIndex = 28
        Handler_WphoneLabel.Text = "Work phone"
        '
        'Handler_WorkCityLabel
        '
        Handler_WorkCityLabel.AutoSize = True
        Handler_WorkCityLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_WorkCityLabel.Location = New System.Drawing.Point(319, 40)
        Handler_WorkCityLabel.Name = "Handler_WorkCityLabel"
        Handler_WorkCityLabel.Size = New System.Drawing.Size(81, 14)
        Handler_WorkCityLabel.TabIndex = 32
        Handler_WorkCityLabel.Text = "Work City/State"
        '
        'Handler_EmergContactLabel
        '
        Handler_EmergContactLabel.AutoSize = True
        Handler_EmergContactLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_EmergContactLabel.Location = New System.Drawing.Point(17, 104)
        Handler_EmergContactLabel.Name = "Handler_EmergContactLabel"
        Handler_EmergContactLabel.Size = New System.Drawing.Size(100, 14)
        Handler_EmergContactLabel.TabIndex = 36
        Handler_EmergContactLabel.Text = "Emergency contact"
        '
        'Handler_ContactPhoneLabel
        '
        Handler_ContactPhoneLabel.AutoSize = True
        Handler_ContactPhoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_ContactPhoneLabel.Location = New System.Drawing.Point(31, 132)
        Handler_ContactPhoneLabel.Name = "Handler_ContactPhoneLabel"
        Handler_ContactPhoneLabel.Size = New System.Drawing.Size(85, 14)
        Handler_ContactPhoneLabel.TabIndex = 38
        Handler_ContactPhoneLabel.Text = "Contact's Phone"
        '
        'Handler_CellLabel
        '
        Handler_CellLabel.AutoSize = True
        Handler_CellLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_CellLabel.Location = New System.Drawing.Point(367, 48)
        Handler_CellLabel.Name = "Handler_CellLabel"
        Handler_CellLabel.Size = New System.Drawing.Size(57, 14)
        Handler_CellLabel.TabIndex = 40
        Handler_CellLabel.Text = "Cell phone"
        '
        'Acct_PassLabel
        '
        Acct_PassLabel.AutoSize = True
        Acct_PassLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Acct_PassLabel.ForeColor = System.Drawing.Color.Black
        Acct_PassLabel.Location = New System.Drawing.Point(14, 52)
        Acct_PassLabel.Name = "Acct_PassLabel"
        Acct_PassLabel.Size = New System.Drawing.Size(60, 14)
        Acct_PassLabel.TabIndex = 0
        Acct_PassLabel.Text = "Password "
        Acct_PassLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Acct_UsernameLabel
        '
        Acct_UsernameLabel.AutoSize = True
        Acct_UsernameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Acct_UsernameLabel.ForeColor = System.Drawing.Color.Black
        Acct_UsernameLabel.Location = New System.Drawing.Point(15, 24)
        Acct_UsernameLabel.Name = "Acct_UsernameLabel"
        Acct_UsernameLabel.Size = New System.Drawing.Size(59, 14)
        Acct_UsernameLabel.TabIndex = 2
        Acct_UsernameLabel.Text = "User name"
        Acct_UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Acct_LevelLabel1
        '
        Acct_LevelLabel1.AutoSize = True
        Acct_LevelLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Acct_LevelLabel1.ForeColor = System.Drawing.Color.Black
        Acct_LevelLabel1.Location = New System.Drawing.Point(4, 80)
        Acct_LevelLabel1.Name = "Acct_LevelLabel1"
        Acct_LevelLabel1.Size = New System.Drawing.Size(70, 14)
        Acct_LevelLabel1.TabIndex = 5
        Acct_LevelLabel1.Text = "Access level"
        Acct_LevelLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Handler_LastLogLabel
        '
        Handler_LastLogLabel.AutoSize = True
        Handler_LastLogLabel.Location = New System.Drawing.Point(349, 93)
        Handler_LastLogLabel.Name = "Handler_LastLogLabel"
        Handler_LastLogLabel.Size = New System.Drawing.Size(56, 13)
        Handler_LastLogLabel.TabIndex = 32
        Handler_LastLogLabel.Text = "Last Login"
        '
        'Handler_DefaultK9Label
        '
        Handler_DefaultK9Label.AutoSize = True
        Handler_DefaultK9Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Handler_DefaultK9Label.ForeColor = System.Drawing.Color.Black
        Handler_DefaultK9Label.Location = New System.Drawing.Point(16, 24)
        Handler_DefaultK9Label.Name = "Handler_DefaultK9Label"
        Handler_DefaultK9Label.Size = New System.Drawing.Size(70, 14)
        Handler_DefaultK9Label.TabIndex = 33
        Handler_DefaultK9Label.Text = "Primary K-9 *"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(319, 14)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(86, 14)
        Label5.TabIndex = 35
        Label5.Text = "Primary District *"
        '
        'HandlerinfoBindingSource
        '
        Me.HandlerinfoBindingSource.DataMember = "handlerinfo"
        Me.HandlerinfoBindingSource.DataSource = Me.WELDEFENDataSet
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.HandlerinfoDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(654, 406)
        Me.SplitContainer1.SplitterDistance = 291
        Me.SplitContainer1.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(3, 275)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(183, 14)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Listing of Officers currently entered."
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(639, 222)
        Me.TabControl1.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.TabControl1, "Enter the name of the city in which the officer is assigned.")
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.btnPhotos)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Handler_InfoTextBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(631, 195)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "User information"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.lnkClose)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(6, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(619, 10)
        Me.Panel1.TabIndex = 59
        Me.Panel1.Visible = False
        '
        'lnkClose
        '
        Me.lnkClose.AutoSize = True
        Me.lnkClose.LinkColor = System.Drawing.Color.Black
        Me.lnkClose.Location = New System.Drawing.Point(571, 10)
        Me.lnkClose.Name = "lnkClose"
        Me.lnkClose.Size = New System.Drawing.Size(34, 14)
        Me.lnkClose.TabIndex = 52
        Me.lnkClose.TabStop = True
        Me.lnkClose.Text = "Close"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(44, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 15)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "User levels explanation"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(44, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(551, 121)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'btnPhotos
        '
        Me.btnPhotos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhotos.ForeColor = System.Drawing.Color.Blue
        Me.btnPhotos.Image = My.Resources.Resources.AttachmentHS
        Me.btnPhotos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPhotos.Location = New System.Drawing.Point(514, 31)
        Me.btnPhotos.Name = "btnPhotos"
        Me.btnPhotos.Size = New System.Drawing.Size(82, 29)
        Me.btnPhotos.TabIndex = 58
        Me.btnPhotos.Text = "Files"
        Me.btnPhotos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPhotos.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(625, 18)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "SUPERVISORY RIGHTS ENABLED"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(369, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(227, 72)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Anyone requiring access to the CYDERIA 2006 software must have a user profile. Do " & _
            "not use rank in the 'Name' or 'Username' fields. The Persons name should always" & _
            " stay the same."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Acct_UsernameTextBox)
        Me.GroupBox1.Controls.Add(Me.Acct_PassTextBox)
        Me.GroupBox1.Controls.Add(Acct_PassLabel)
        Me.GroupBox1.Controls.Add(Acct_LevelLabel1)
        Me.GroupBox1.Controls.Add(Acct_UsernameLabel)
        Me.GroupBox1.Controls.Add(Me.Acct_LevelComboBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(357, 114)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "System access information"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(175, 79)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(169, 15)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "More info about User Levels..."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(199, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 14)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "(Set at '9999' by default)"
        '
        'Acct_UsernameTextBox
        '
        Me.Acct_UsernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Acct_Username", True))
        Me.Acct_UsernameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Acct_UsernameTextBox.ForeColor = System.Drawing.Color.Black
        Me.Acct_UsernameTextBox.Location = New System.Drawing.Point(110, 21)
        Me.Acct_UsernameTextBox.MaxLength = 50
        Me.Acct_UsernameTextBox.Name = "Acct_UsernameTextBox"
        Me.Acct_UsernameTextBox.Size = New System.Drawing.Size(168, 20)
        Me.Acct_UsernameTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Acct_UsernameTextBox, "Enter a user name for this person. It can be a shortened version of the users rea" & _
                "l name. Or, it can be the same as the user's name. Do not include rank informati" & _
                "on.")
        '
        'Acct_PassTextBox
        '
        Me.Acct_PassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Acct_Pass", True))
        Me.Acct_PassTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Acct_PassTextBox.ForeColor = System.Drawing.Color.Black
        Me.Acct_PassTextBox.Location = New System.Drawing.Point(110, 49)
        Me.Acct_PassTextBox.Name = "Acct_PassTextBox"
        Me.Acct_PassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Acct_PassTextBox.Size = New System.Drawing.Size(87, 20)
        Me.Acct_PassTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Acct_PassTextBox, "Enter a password here. On creating a new user, the password is initially set to """ & _
                "9999"". This will prompt the user to change his/her password when the user enter" & _
                "s the system for the first time.")
        '
        'Acct_LevelComboBox
        '
        Me.Acct_LevelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Acct_Level", True))
        Me.Acct_LevelComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Acct_LevelComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Acct_LevelComboBox.ForeColor = System.Drawing.Color.Black
        Me.Acct_LevelComboBox.FormattingEnabled = True
        Me.Acct_LevelComboBox.Items.AddRange(New Object() {"1", "2", "3"})
        Me.Acct_LevelComboBox.Location = New System.Drawing.Point(110, 77)
        Me.Acct_LevelComboBox.Name = "Acct_LevelComboBox"
        Me.Acct_LevelComboBox.Size = New System.Drawing.Size(61, 22)
        Me.Acct_LevelComboBox.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(30, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(539, 15)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Setup officer information here for any officer/supervisor etc. that will use the " & _
            "CYDERIA program."
        '
        'Handler_InfoTextBox1
        '
        Me.Handler_InfoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Info", True))
        Me.Handler_InfoTextBox1.Location = New System.Drawing.Point(369, 80)
        Me.Handler_InfoTextBox1.Name = "Handler_InfoTextBox1"
        Me.Handler_InfoTextBox1.Size = New System.Drawing.Size(10, 20)
        Me.Handler_InfoTextBox1.TabIndex = 52
        Me.Handler_InfoTextBox1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Handler_DistrictTextBox)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Handler_LastLogLabel)
        Me.TabPage1.Controls.Add(Me.Handler_LastLogTextBox)
        Me.TabPage1.Controls.Add(Me.Handler_DOBTextBox)
        Me.TabPage1.Controls.Add(Me.Handler_StartDateTextBox)
        Me.TabPage1.Controls.Add(Me.Handler_InfoTextBox)
        Me.TabPage1.Controls.Add(Me.Handler_CertStateComboBox)
        Me.TabPage1.Controls.Add(Handler_IsOfficerLabel)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Handler_IsOfficerCheckBox)
        Me.TabPage1.Controls.Add(Me.Handler_RankTextBox)
        Me.TabPage1.Controls.Add(Handler_CertStateLabel)
        Me.TabPage1.Controls.Add(Me.Handler_BadgeTextBox)
        Me.TabPage1.Controls.Add(DOBLabel)
        Me.TabPage1.Controls.Add(Handler_InfoLabel)
        Me.TabPage1.Controls.Add(Handler_BadgeLabel)
        Me.TabPage1.Controls.Add(Handler_StartDateLabel)
        Me.TabPage1.Controls.Add(Me.Handler_WorkCityTextBox)
        Me.TabPage1.Controls.Add(Handler_WorkCityLabel)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(631, 195)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(349, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(263, 60)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Click 'Manage K-9's' to create a new K-9 profile. Once a CYDERIA profile has been " & _
            "created, click inside the 'Primary K-9' field to select a default K-9 for the se" & _
            "lected user."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(6, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(219, 12)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Do not include rank or other changable information."
        '
        'Handler_DistrictTextBox
        '
        Me.Handler_DistrictTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_District", True))
        Me.Handler_DistrictTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_DistrictTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_DistrictTextBox.Location = New System.Drawing.Point(440, 11)
        Me.Handler_DistrictTextBox.MaxLength = 50
        Me.Handler_DistrictTextBox.Name = "Handler_DistrictTextBox"
        Me.Handler_DistrictTextBox.Size = New System.Drawing.Size(170, 20)
        Me.Handler_DistrictTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Handler_DistrictTextBox, "Select the district that the officer is assigned to.")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnManageK9)
        Me.GroupBox2.Controls.Add(Me.Handler_DefaultK9TextBox)
        Me.GroupBox2.Controls.Add(Handler_DefaultK9Label)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(9, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(317, 53)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Select a Primary K-9"
        '
        'btnManageK9
        '
        Me.btnManageK9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManageK9.ForeColor = System.Drawing.Color.Blue
        Me.btnManageK9.Location = New System.Drawing.Point(212, 16)
        Me.btnManageK9.Name = "btnManageK9"
        Me.btnManageK9.Size = New System.Drawing.Size(99, 27)
        Me.btnManageK9.TabIndex = 34
        Me.btnManageK9.Text = "Manage K-9'S"
        Me.ToolTip1.SetToolTip(Me.btnManageK9, "Click here to manage K-9 profiles.")
        Me.btnManageK9.UseVisualStyleBackColor = True
        '
        'Handler_DefaultK9TextBox
        '
        Me.Handler_DefaultK9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_DefaultK9", True))
        Me.Handler_DefaultK9TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_DefaultK9TextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_DefaultK9TextBox.Location = New System.Drawing.Point(92, 20)
        Me.Handler_DefaultK9TextBox.MaxLength = 50
        Me.Handler_DefaultK9TextBox.Name = "Handler_DefaultK9TextBox"
        Me.Handler_DefaultK9TextBox.Size = New System.Drawing.Size(114, 20)
        Me.Handler_DefaultK9TextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Handler_DefaultK9TextBox, "Select the K-9 that the handler primarily works with. ")
        '
        'Handler_LastLogTextBox
        '
        Me.Handler_LastLogTextBox.BackColor = System.Drawing.Color.White
        Me.Handler_LastLogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_LastLog", True))
        Me.Handler_LastLogTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_LastLogTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_LastLogTextBox.Location = New System.Drawing.Point(440, 93)
        Me.Handler_LastLogTextBox.Name = "Handler_LastLogTextBox"
        Me.Handler_LastLogTextBox.ReadOnly = True
        Me.Handler_LastLogTextBox.Size = New System.Drawing.Size(170, 20)
        Me.Handler_LastLogTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Handler_LastLogTextBox, "This displays the last date/time that the user logged in to the current database." & _
                "")
        '
        'Handler_DOBTextBox
        '
        Me.Handler_DOBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_DOB", True))
        Me.Handler_DOBTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_DOBTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_DOBTextBox.Location = New System.Drawing.Point(220, 77)
        Me.Handler_DOBTextBox.Name = "Handler_DOBTextBox"
        Me.Handler_DOBTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Handler_DOBTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Handler_DOBTextBox, "Date of birth (optional)")
        '
        'Handler_StartDateTextBox
        '
        Me.Handler_StartDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_StartDate", True))
        Me.Handler_StartDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_StartDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_StartDateTextBox.Location = New System.Drawing.Point(106, 76)
        Me.Handler_StartDateTextBox.Name = "Handler_StartDateTextBox"
        Me.Handler_StartDateTextBox.Size = New System.Drawing.Size(76, 20)
        Me.Handler_StartDateTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Handler_StartDateTextBox, "Date hired by the department.")
        '
        'Handler_InfoTextBox
        '
        Me.Handler_InfoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Info", True))
        Me.Handler_InfoTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_InfoTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_InfoTextBox.Location = New System.Drawing.Point(106, 25)
        Me.Handler_InfoTextBox.MaxLength = 50
        Me.Handler_InfoTextBox.Name = "Handler_InfoTextBox"
        Me.Handler_InfoTextBox.Size = New System.Drawing.Size(191, 20)
        Me.Handler_InfoTextBox.TabIndex = 0
        '
        'Handler_CertStateComboBox
        '
        Me.Handler_CertStateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Handler_CertStateComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Handler_CertStateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_CertState", True))
        Me.Handler_CertStateComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_CertStateComboBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_CertStateComboBox.FormattingEnabled = True
        Me.Handler_CertStateComboBox.Items.AddRange(New Object() {"AK", "AL", "AR", "AZ", "CA", "CO", "CT", "DE", "FL", "GA", "HI", "IA", "ID", "IL", "IN", "KS", "KY", "LA", "MA", "MD", "ME", "MI", "MN", "MO", "MS", "MT", "NC", "ND", "NE", "NH", "NJ", "NM", "NV", "NY", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VA", "VT", "WA", "WI", "WV", "WY"})
        Me.Handler_CertStateComboBox.Location = New System.Drawing.Point(539, 65)
        Me.Handler_CertStateComboBox.MaxLength = 2
        Me.Handler_CertStateComboBox.Name = "Handler_CertStateComboBox"
        Me.Handler_CertStateComboBox.Size = New System.Drawing.Size(71, 22)
        Me.Handler_CertStateComboBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Handler_CertStateComboBox, "Select a certification state")
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Wstate", True))
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"AK", "AL", "AR", "AZ", "CA", "CO", "CT", "DE", "FL", "GA", "HI", "IA", "ID", "IL", "IN", "KS", "KY", "LA", "MA", "MD", "ME", "MI", "MN", "MO", "MS", "MT", "NC", "ND", "NE", "NH", "NJ", "NM", "NV", "NY", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VA", "VT", "WA", "WI", "WV", "WY"})
        Me.ComboBox1.Location = New System.Drawing.Point(539, 37)
        Me.ComboBox1.MaxLength = 2
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(71, 22)
        Me.ComboBox1.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Select a work State")
        '
        'Handler_IsOfficerCheckBox
        '
        Me.Handler_IsOfficerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.HandlerinfoBindingSource, "Handler_IsOfficer", True))
        Me.Handler_IsOfficerCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_IsOfficerCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_IsOfficerCheckBox.Location = New System.Drawing.Point(322, 65)
        Me.Handler_IsOfficerCheckBox.Name = "Handler_IsOfficerCheckBox"
        Me.Handler_IsOfficerCheckBox.Size = New System.Drawing.Size(135, 26)
        Me.Handler_IsOfficerCheckBox.TabIndex = 8
        Me.Handler_IsOfficerCheckBox.Text = "Certified Officer (Y/N)"
        '
        'Handler_RankTextBox
        '
        Me.Handler_RankTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Rank", True))
        Me.Handler_RankTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_RankTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_RankTextBox.Location = New System.Drawing.Point(187, 51)
        Me.Handler_RankTextBox.MaxLength = 50
        Me.Handler_RankTextBox.Name = "Handler_RankTextBox"
        Me.Handler_RankTextBox.Size = New System.Drawing.Size(110, 20)
        Me.Handler_RankTextBox.TabIndex = 2
        '
        'Handler_BadgeTextBox
        '
        Me.Handler_BadgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Badge", True))
        Me.Handler_BadgeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_BadgeTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_BadgeTextBox.Location = New System.Drawing.Point(106, 51)
        Me.Handler_BadgeTextBox.MaxLength = 50
        Me.Handler_BadgeTextBox.Name = "Handler_BadgeTextBox"
        Me.Handler_BadgeTextBox.Size = New System.Drawing.Size(75, 20)
        Me.Handler_BadgeTextBox.TabIndex = 1
        '
        'Handler_WorkCityTextBox
        '
        Me.Handler_WorkCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_WorkCity", True))
        Me.Handler_WorkCityTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_WorkCityTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_WorkCityTextBox.Location = New System.Drawing.Point(440, 37)
        Me.Handler_WorkCityTextBox.MaxLength = 50
        Me.Handler_WorkCityTextBox.Name = "Handler_WorkCityTextBox"
        Me.Handler_WorkCityTextBox.Size = New System.Drawing.Size(94, 20)
        Me.Handler_WorkCityTextBox.TabIndex = 6
        Me.Handler_WorkCityTextBox.Text = My.MySettings.Default.WorkCity
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Handler_CityTextBox)
        Me.TabPage2.Controls.Add(Me.Handler_AddressTextBox)
        Me.TabPage2.Controls.Add(Handler_WphoneLabel)
        Me.TabPage2.Controls.Add(Handler_PagerNumLabel)
        Me.TabPage2.Controls.Add(Me.Handler_WphoneTextBox)
        Me.TabPage2.Controls.Add(Handler_CellLabel)
        Me.TabPage2.Controls.Add(Me.Handler_CellTextBox)
        Me.TabPage2.Controls.Add(Me.Handler_PagerNumTextBox)
        Me.TabPage2.Controls.Add(Handler_PagerIDLabel)
        Me.TabPage2.Controls.Add(Handler_HphoneLabel)
        Me.TabPage2.Controls.Add(Me.Handler_PagerIDTextBox)
        Me.TabPage2.Controls.Add(Handler_CityLabel)
        Me.TabPage2.Controls.Add(Me.Handler_HphoneTextBox)
        Me.TabPage2.Controls.Add(Handler_AddressLabel)
        Me.TabPage2.Controls.Add(Me.Handler_ContactPhoneTextBox)
        Me.TabPage2.Controls.Add(Handler_ContactPhoneLabel)
        Me.TabPage2.Controls.Add(Me.Handler_EmergContactTextBox)
        Me.TabPage2.Controls.Add(Handler_EmergContactLabel)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(631, 195)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Contact Information"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Handler_CityTextBox
        '
        Me.Handler_CityTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Handler_CityTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Handler_CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_City", True))
        Me.Handler_CityTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_CityTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_CityTextBox.FormattingEnabled = True
        Me.Handler_CityTextBox.Location = New System.Drawing.Point(141, 43)
        Me.Handler_CityTextBox.MaxLength = 50
        Me.Handler_CityTextBox.Name = "Handler_CityTextBox"
        Me.Handler_CityTextBox.Size = New System.Drawing.Size(193, 22)
        Me.Handler_CityTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Handler_CityTextBox, "Officer's home city")
        '
        'Handler_AddressTextBox
        '
        Me.Handler_AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Address", True))
        Me.Handler_AddressTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_AddressTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_AddressTextBox.Location = New System.Drawing.Point(141, 17)
        Me.Handler_AddressTextBox.MaxLength = 50
        Me.Handler_AddressTextBox.Name = "Handler_AddressTextBox"
        Me.Handler_AddressTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Handler_AddressTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Handler_AddressTextBox, "Officer's home address (optional)")
        '
        'Handler_WphoneTextBox
        '
        Me.Handler_WphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Wphone", True))
        Me.Handler_WphoneTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_WphoneTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_WphoneTextBox.Location = New System.Drawing.Point(455, 17)
        Me.Handler_WphoneTextBox.MaxLength = 50
        Me.Handler_WphoneTextBox.Name = "Handler_WphoneTextBox"
        Me.Handler_WphoneTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Handler_WphoneTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Handler_WphoneTextBox, "Officer's work phone")
        '
        'Handler_CellTextBox
        '
        Me.Handler_CellTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Cell", True))
        Me.Handler_CellTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_CellTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_CellTextBox.Location = New System.Drawing.Point(455, 45)
        Me.Handler_CellTextBox.MaxLength = 50
        Me.Handler_CellTextBox.Name = "Handler_CellTextBox"
        Me.Handler_CellTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Handler_CellTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Handler_CellTextBox, "Officers cell phone")
        '
        'Handler_PagerNumTextBox
        '
        Me.Handler_PagerNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_PagerNum", True))
        Me.Handler_PagerNumTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_PagerNumTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_PagerNumTextBox.Location = New System.Drawing.Point(455, 73)
        Me.Handler_PagerNumTextBox.MaxLength = 50
        Me.Handler_PagerNumTextBox.Name = "Handler_PagerNumTextBox"
        Me.Handler_PagerNumTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Handler_PagerNumTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Handler_PagerNumTextBox, "Officer's pager #")
        '
        'Handler_PagerIDTextBox
        '
        Me.Handler_PagerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_PagerID", True))
        Me.Handler_PagerIDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_PagerIDTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_PagerIDTextBox.Location = New System.Drawing.Point(455, 101)
        Me.Handler_PagerIDTextBox.MaxLength = 50
        Me.Handler_PagerIDTextBox.Name = "Handler_PagerIDTextBox"
        Me.Handler_PagerIDTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Handler_PagerIDTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Handler_PagerIDTextBox, "Officer's pager ID#")
        '
        'Handler_HphoneTextBox
        '
        Me.Handler_HphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_Hphone", True))
        Me.Handler_HphoneTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_HphoneTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_HphoneTextBox.Location = New System.Drawing.Point(141, 73)
        Me.Handler_HphoneTextBox.MaxLength = 50
        Me.Handler_HphoneTextBox.Name = "Handler_HphoneTextBox"
        Me.Handler_HphoneTextBox.Size = New System.Drawing.Size(114, 20)
        Me.Handler_HphoneTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Handler_HphoneTextBox, "Officer's Home phone")
        '
        'Handler_ContactPhoneTextBox
        '
        Me.Handler_ContactPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_ContactPhone", True))
        Me.Handler_ContactPhoneTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_ContactPhoneTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_ContactPhoneTextBox.Location = New System.Drawing.Point(141, 129)
        Me.Handler_ContactPhoneTextBox.MaxLength = 50
        Me.Handler_ContactPhoneTextBox.Name = "Handler_ContactPhoneTextBox"
        Me.Handler_ContactPhoneTextBox.Size = New System.Drawing.Size(114, 20)
        Me.Handler_ContactPhoneTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Handler_ContactPhoneTextBox, "Emergency contact's contact phone #")
        '
        'Handler_EmergContactTextBox
        '
        Me.Handler_EmergContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HandlerinfoBindingSource, "Handler_EmergContact", True))
        Me.Handler_EmergContactTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handler_EmergContactTextBox.ForeColor = System.Drawing.Color.Black
        Me.Handler_EmergContactTextBox.Location = New System.Drawing.Point(141, 101)
        Me.Handler_EmergContactTextBox.MaxLength = 50
        Me.Handler_EmergContactTextBox.Name = "Handler_EmergContactTextBox"
        Me.Handler_EmergContactTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Handler_EmergContactTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Handler_EmergContactTextBox, "Emergency contact for officer")
        '
        'HandlerinfoDataGridView
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.HandlerinfoDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.HandlerinfoDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.HandlerinfoDataGridView.AutoGenerateColumns = False
        Me.HandlerinfoDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HandlerinfoDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.HandlerinfoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn14, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.HandlerinfoDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.HandlerinfoDataGridView.DataSource = Me.HandlerinfoBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HandlerinfoDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.HandlerinfoDataGridView.Location = New System.Drawing.Point(0, 3)
        Me.HandlerinfoDataGridView.Name = "HandlerinfoDataGridView"
        Me.HandlerinfoDataGridView.ReadOnly = True
        Me.HandlerinfoDataGridView.Size = New System.Drawing.Size(654, 107)
        Me.HandlerinfoDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Handler_Info"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Handler_Badge"
        Me.DataGridViewTextBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Badge"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Handler_Rank"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Rank"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Handler_DOB"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DOB"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Handler_SSN"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Handler_SSN"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Handler_StartDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Started"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Handler_Hphone"
        Me.DataGridViewTextBoxColumn7.HeaderText = "H phone"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Handler_Wphone"
        Me.DataGridViewTextBoxColumn14.HeaderText = "W phone"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Handler_IsOfficer"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Handler_IsOfficer"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Handler_CertState"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Handler_CertState"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Handler_Address"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Handler_Address"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Handler_City"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Handler_City"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Handler_District"
        Me.DataGridViewTextBoxColumn13.HeaderText = "District"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Handler_PagerNum"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Handler_PagerNum"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Handler_PagerID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Handler_PagerID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Handler_Jurisdiction"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Handler_Jurisdiction"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Handler_WorkCity"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Handler_WorkCity"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Handler_Wstate"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Handler_Wstate"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Handler_EmergContact"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Handler_EmergContact"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Handler_ContactPhone"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Handler_ContactPhone"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Handler_Cell"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Cell"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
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
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "WELDEFENDataSet_handlerinfo"
        ReportDataSource1.Value = Me.HandlerinfoBindingSource
        ReportDataSource2.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource2.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptUsers.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, -3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 111)
        Me.ReportViewer1.TabIndex = 1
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
        'HandlerinfoBindingNavigator
        '
        Me.HandlerinfoBindingNavigator.AddNewItem = Nothing
        Me.HandlerinfoBindingNavigator.BindingSource = Me.HandlerinfoBindingSource
        Me.HandlerinfoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HandlerinfoBindingNavigator.DeleteItem = Nothing
        Me.HandlerinfoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddHandler, Me.BindingNavigatorSeparator, Me.HandlerinfoBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.btnDeleteHandler, Me.BindingNavigatorSeparator1, Me.btnReport})
        Me.HandlerinfoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.HandlerinfoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HandlerinfoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HandlerinfoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HandlerinfoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HandlerinfoBindingNavigator.Name = "HandlerinfoBindingNavigator"
        Me.HandlerinfoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HandlerinfoBindingNavigator.Size = New System.Drawing.Size(654, 25)
        Me.HandlerinfoBindingNavigator.TabIndex = 1
        Me.HandlerinfoBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btnExit.ToolTipText = "Close this form."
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 20)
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
        'btnAddHandler
        '
        Me.btnAddHandler.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddHandler.ForeColor = System.Drawing.Color.Blue
        Me.btnAddHandler.Image = CType(resources.GetObject("btnAddHandler.Image"), System.Drawing.Image)
        Me.btnAddHandler.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddHandler.Name = "btnAddHandler"
        Me.btnAddHandler.Size = New System.Drawing.Size(88, 22)
        Me.btnAddHandler.Text = "Add a User"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'HandlerinfoBindingNavigatorSaveItem
        '
        Me.HandlerinfoBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandlerinfoBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.HandlerinfoBindingNavigatorSaveItem.Image = CType(resources.GetObject("HandlerinfoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.HandlerinfoBindingNavigatorSaveItem.Name = "HandlerinfoBindingNavigatorSaveItem"
        Me.HandlerinfoBindingNavigatorSaveItem.Size = New System.Drawing.Size(83, 22)
        Me.HandlerinfoBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteHandler
        '
        Me.btnDeleteHandler.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteHandler.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteHandler.Image = CType(resources.GetObject("btnDeleteHandler.Image"), System.Drawing.Image)
        Me.btnDeleteHandler.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteHandler.Name = "btnDeleteHandler"
        Me.btnDeleteHandler.Size = New System.Drawing.Size(66, 22)
        Me.btnDeleteHandler.Text = "Delete "
        Me.btnDeleteHandler.ToolTipText = "Delete the current user"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'HandlerinfoTableAdapter
        '
        Me.HandlerinfoTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'Handlers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(654, 406)
        Me.ControlBox = False
        Me.Controls.Add(Me.HandlerinfoBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Handlers"
        Me.Text = "User Profiles"
        CType(Me.HandlerinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.HandlerinfoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.HandlerinfoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HandlerinfoBindingNavigator.ResumeLayout(False)
        Me.HandlerinfoBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
