Partial Class Expenses
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LOG_CostLabel As System.Windows.Forms.Label
        Dim LOG_CommentLabel As System.Windows.Forms.Label
        Dim LOG_PoTicketNumLabel As System.Windows.Forms.Label
        Dim LOG_AssigneeLabel As System.Windows.Forms.Label
        Dim LOG_DateLabel As System.Windows.Forms.Label
        Dim LOG_UserIDLabel As System.Windows.Forms.Label
        Dim TYPE_IDLabel As System.Windows.Forms.Label
        Dim LOG_SubTypeLabel As System.Windows.Forms.Label
        Dim LOG_RecTypeLabel As System.Windows.Forms.Label
        Dim LOG_PayeeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Expenses))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TblMaintLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.K9ExpenseDataSet = New WELDEFEN.K9ExpenseDataSet()
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha()
        Me.cboTypeSel = New System.Windows.Forms.ComboBox()
        Me.TblTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMaintLogTableAdapter = New WELDEFEN.K9ExpenseDataSetTableAdapters.tblMaintLogTableAdapter()
        Me.TblMaintLogBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAddExpense = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.TblMaintLogBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDeleteExpense = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.TblMaintLogDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblTypesTableAdapter = New WELDEFEN.K9ExpenseDataSetTableAdapters.tblTypesTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuChangeFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpAllRecs = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpAllThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpAllSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpAllSelYr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpByFor = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpAllFor = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpForThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpForSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpForSelYr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpByType = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpTypeAllRecords = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpTypeThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpTypeSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpTypeSelYear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpBySubcat = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpSubcatAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpSubcatAllThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpSubcatSelMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpSubcatSelYr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpPaidTo = New System.Windows.Forms.ToolStripMenuItem()
        Me.subExpPaidtoAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboSecondList = New System.Windows.Forms.ToolStripComboBox()
        Me.cboSelList = New System.Windows.Forms.ToolStripComboBox()
        Me.btnSynchHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportNewRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnPhotos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnList = New System.Windows.Forms.Button()
        Me.btnUdateCal = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.BbtnOk = New System.Windows.Forms.Button()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.LOG_TransTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.LOG_IDTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_AssigneeTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_DateTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_UserIDTextBox = New System.Windows.Forms.TextBox()
        Me.TYPE_IDComboBox = New System.Windows.Forms.ComboBox()
        Me.LOG_SubTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_CostTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_CommentTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_PoTicketNumTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_RecTypeTextBox = New System.Windows.Forms.TextBox()
        Me.ACCOUNT_IDTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_PayeeTextBox = New System.Windows.Forms.TextBox()
        Me.LOG_DeductableCheckBox = New System.Windows.Forms.CheckBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        LOG_CostLabel = New System.Windows.Forms.Label()
        LOG_CommentLabel = New System.Windows.Forms.Label()
        LOG_PoTicketNumLabel = New System.Windows.Forms.Label()
        LOG_AssigneeLabel = New System.Windows.Forms.Label()
        LOG_DateLabel = New System.Windows.Forms.Label()
        LOG_UserIDLabel = New System.Windows.Forms.Label()
        TYPE_IDLabel = New System.Windows.Forms.Label()
        LOG_SubTypeLabel = New System.Windows.Forms.Label()
        LOG_RecTypeLabel = New System.Windows.Forms.Label()
        LOG_PayeeLabel = New System.Windows.Forms.Label()
        CType(Me.TblMaintLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMaintLogBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblMaintLogBindingNavigator.SuspendLayout()
        CType(Me.TblMaintLogDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LOG_CostLabel
        '
        LOG_CostLabel.AutoSize = True
        LOG_CostLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_CostLabel.ForeColor = System.Drawing.Color.Black
        LOG_CostLabel.Location = New System.Drawing.Point(428, 21)
        LOG_CostLabel.Name = "LOG_CostLabel"
        LOG_CostLabel.Size = New System.Drawing.Size(44, 14)
        LOG_CostLabel.TabIndex = 143
        LOG_CostLabel.Text = "Amount"
        '
        'LOG_CommentLabel
        '
        LOG_CommentLabel.AutoSize = True
        LOG_CommentLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_CommentLabel.ForeColor = System.Drawing.Color.Black
        LOG_CommentLabel.Location = New System.Drawing.Point(394, 70)
        LOG_CommentLabel.Name = "LOG_CommentLabel"
        LOG_CommentLabel.Size = New System.Drawing.Size(78, 14)
        LOG_CommentLabel.TabIndex = 144
        LOG_CommentLabel.Text = "Describe Entry"
        '
        'LOG_PoTicketNumLabel
        '
        LOG_PoTicketNumLabel.AutoSize = True
        LOG_PoTicketNumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_PoTicketNumLabel.ForeColor = System.Drawing.Color.Black
        LOG_PoTicketNumLabel.Location = New System.Drawing.Point(363, 47)
        LOG_PoTicketNumLabel.Name = "LOG_PoTicketNumLabel"
        LOG_PoTicketNumLabel.Size = New System.Drawing.Size(109, 14)
        LOG_PoTicketNumLabel.TabIndex = 145
        LOG_PoTicketNumLabel.Text = "Check #/ PO/ Ticket #"
        '
        'LOG_AssigneeLabel
        '
        LOG_AssigneeLabel.AutoSize = True
        LOG_AssigneeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_AssigneeLabel.ForeColor = System.Drawing.Color.Black
        LOG_AssigneeLabel.Location = New System.Drawing.Point(34, 74)
        LOG_AssigneeLabel.Name = "LOG_AssigneeLabel"
        LOG_AssigneeLabel.Size = New System.Drawing.Size(75, 14)
        LOG_AssigneeLabel.TabIndex = 136
        LOG_AssigneeLabel.Text = "Expense For *"
        '
        'LOG_DateLabel
        '
        LOG_DateLabel.AutoSize = True
        LOG_DateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_DateLabel.ForeColor = System.Drawing.Color.Black
        LOG_DateLabel.Location = New System.Drawing.Point(10, 152)
        LOG_DateLabel.Name = "LOG_DateLabel"
        LOG_DateLabel.Size = New System.Drawing.Size(99, 14)
        LOG_DateLabel.TabIndex = 137
        LOG_DateLabel.Text = "Date of transaction"
        '
        'LOG_UserIDLabel
        '
        LOG_UserIDLabel.AutoSize = True
        LOG_UserIDLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_UserIDLabel.ForeColor = System.Drawing.Color.Black
        LOG_UserIDLabel.Location = New System.Drawing.Point(45, 178)
        LOG_UserIDLabel.Name = "LOG_UserIDLabel"
        LOG_UserIDLabel.Size = New System.Drawing.Size(64, 14)
        LOG_UserIDLabel.TabIndex = 138
        LOG_UserIDLabel.Text = "Entered By*"
        '
        'TYPE_IDLabel
        '
        TYPE_IDLabel.AutoSize = True
        TYPE_IDLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TYPE_IDLabel.ForeColor = System.Drawing.Color.Black
        TYPE_IDLabel.Location = New System.Drawing.Point(2, 100)
        TYPE_IDLabel.Name = "TYPE_IDLabel"
        TYPE_IDLabel.Size = New System.Drawing.Size(107, 14)
        TYPE_IDLabel.TabIndex = 139
        TYPE_IDLabel.Text = "Entry Main Category "
        '
        'LOG_SubTypeLabel
        '
        LOG_SubTypeLabel.AutoSize = True
        LOG_SubTypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_SubTypeLabel.ForeColor = System.Drawing.Color.Black
        LOG_SubTypeLabel.Location = New System.Drawing.Point(5, 126)
        LOG_SubTypeLabel.Name = "LOG_SubTypeLabel"
        LOG_SubTypeLabel.Size = New System.Drawing.Size(104, 14)
        LOG_SubTypeLabel.TabIndex = 140
        LOG_SubTypeLabel.Text = "Entry Subcategory *"
        '
        'LOG_RecTypeLabel
        '
        LOG_RecTypeLabel.AutoSize = True
        LOG_RecTypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_RecTypeLabel.ForeColor = System.Drawing.Color.Black
        LOG_RecTypeLabel.Location = New System.Drawing.Point(18, 21)
        LOG_RecTypeLabel.Name = "LOG_RecTypeLabel"
        LOG_RecTypeLabel.Size = New System.Drawing.Size(91, 14)
        LOG_RecTypeLabel.TabIndex = 141
        LOG_RecTypeLabel.Text = "Transaction Type"
        '
        'LOG_PayeeLabel
        '
        LOG_PayeeLabel.AutoSize = True
        LOG_PayeeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOG_PayeeLabel.ForeColor = System.Drawing.Color.Black
        LOG_PayeeLabel.Location = New System.Drawing.Point(7, 48)
        LOG_PayeeLabel.Name = "LOG_PayeeLabel"
        LOG_PayeeLabel.Size = New System.Drawing.Size(102, 14)
        LOG_PayeeLabel.TabIndex = 142
        LOG_PayeeLabel.Text = "Paid To/ Rec. from *"
        '
        'TblMaintLogBindingSource
        '
        Me.TblMaintLogBindingSource.DataMember = "tblMaintLog"
        Me.TblMaintLogBindingSource.DataSource = Me.K9ExpenseDataSet
        '
        'K9ExpenseDataSet
        '
        Me.K9ExpenseDataSet.DataSetName = "K9ExpenseDataSet"
        Me.K9ExpenseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'cboTypeSel
        '
        Me.cboTypeSel.DataSource = Me.TblTypesBindingSource
        Me.cboTypeSel.DisplayMember = "TYPE_Type"
        Me.cboTypeSel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTypeSel.ForeColor = System.Drawing.Color.Blue
        Me.cboTypeSel.FormattingEnabled = True
        Me.cboTypeSel.Location = New System.Drawing.Point(463, 52)
        Me.cboTypeSel.MaxDropDownItems = 25
        Me.cboTypeSel.Name = "cboTypeSel"
        Me.cboTypeSel.Size = New System.Drawing.Size(189, 22)
        Me.cboTypeSel.TabIndex = 44
        Me.cboTypeSel.ValueMember = "TYPE_ID"
        Me.cboTypeSel.Visible = False
        '
        'TblTypesBindingSource
        '
        Me.TblTypesBindingSource.DataMember = "tblTypes"
        Me.TblTypesBindingSource.DataSource = Me.K9ExpenseDataSet
        '
        'TblMaintLogTableAdapter
        '
        Me.TblMaintLogTableAdapter.ClearBeforeFill = True
        '
        'TblMaintLogBindingNavigator
        '
        Me.TblMaintLogBindingNavigator.AddNewItem = Nothing
        Me.TblMaintLogBindingNavigator.BindingSource = Me.TblMaintLogBindingSource
        Me.TblMaintLogBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblMaintLogBindingNavigator.DeleteItem = Nothing
        Me.TblMaintLogBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddExpense, Me.BindingNavigatorSeparator, Me.TblMaintLogBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.btnDeleteExpense, Me.ToolStripSeparator1, Me.btnPreview})
        Me.TblMaintLogBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.TblMaintLogBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblMaintLogBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblMaintLogBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblMaintLogBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblMaintLogBindingNavigator.Name = "TblMaintLogBindingNavigator"
        Me.TblMaintLogBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblMaintLogBindingNavigator.Size = New System.Drawing.Size(684, 25)
        Me.TblMaintLogBindingNavigator.TabIndex = 43
        Me.TblMaintLogBindingNavigator.Text = "BindingNavigator1"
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
        'btnClose
        '
        Me.btnClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Image = My.Resources.Resources.Close
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(60, 22)
        Me.btnClose.Text = "&Close"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'btnAddExpense
        '
        Me.btnAddExpense.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddExpense.ForeColor = System.Drawing.Color.Blue
        Me.btnAddExpense.Image = My.Resources.Resources.AddRec2
        Me.btnAddExpense.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddExpense.Name = "btnAddExpense"
        Me.btnAddExpense.Size = New System.Drawing.Size(48, 22)
        Me.btnAddExpense.Text = "Add"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'TblMaintLogBindingNavigatorSaveItem
        '
        Me.TblMaintLogBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblMaintLogBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.TblMaintLogBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblMaintLogBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblMaintLogBindingNavigatorSaveItem.Name = "TblMaintLogBindingNavigatorSaveItem"
        Me.TblMaintLogBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.TblMaintLogBindingNavigatorSaveItem.Text = "Save"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteExpense
        '
        Me.btnDeleteExpense.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteExpense.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteExpense.Image = My.Resources.Resources.DeleteHS
        Me.btnDeleteExpense.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteExpense.Name = "btnDeleteExpense"
        Me.btnDeleteExpense.Size = New System.Drawing.Size(63, 22)
        Me.btnDeleteExpense.Text = "Delete"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnPreview
        '
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Blue
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(93, 22)
        Me.btnPreview.Text = "View Report"
        '
        'TblMaintLogDataGridView
        '
        Me.TblMaintLogDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblMaintLogDataGridView.AutoGenerateColumns = False
        Me.TblMaintLogDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.Category, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn1})
        Me.TblMaintLogDataGridView.DataSource = Me.TblMaintLogBindingSource
        Me.TblMaintLogDataGridView.Location = New System.Drawing.Point(9, 289)
        Me.TblMaintLogDataGridView.Name = "TblMaintLogDataGridView"
        Me.TblMaintLogDataGridView.Size = New System.Drawing.Size(666, 91)
        Me.TblMaintLogDataGridView.TabIndex = 43
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LOG_Date"
        Me.DataGridViewTextBoxColumn3.FillWeight = 65.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 45
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Category
        '
        Me.Category.DataPropertyName = "TYPE_ID"
        Me.Category.DataSource = Me.TblTypesBindingSource
        Me.Category.DisplayMember = "TYPE_Type"
        Me.Category.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.ReadOnly = True
        Me.Category.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Category.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Category.ValueMember = "TYPE_ID"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LOG_SubType"
        Me.DataGridViewTextBoxColumn6.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Subcategory"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LOG_Payee"
        Me.DataGridViewTextBoxColumn17.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn17.HeaderText = "Paid To/From"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LOG_Assignee"
        Me.DataGridViewTextBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "For"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LOG_Cost"
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = "0.00"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn8.FillWeight = 45.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 45
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LOG_Comment"
        Me.DataGridViewTextBoxColumn11.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LOG_TransType"
        Me.DataGridViewTextBoxColumn16.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn16.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LOG_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LOG_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'TblTypesTableAdapter
        '
        Me.TblTypesTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuChangeFilter, Me.cboSecondList, Me.cboSelList, Me.btnSynchHome, Me.btnPhotos})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(684, 24)
        Me.MenuStrip1.TabIndex = 79
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuChangeFilter
        '
        Me.mnuChangeFilter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExpShowAll, Me.mnuExpByFor, Me.mnuExpByType, Me.mnuExpBySubcat, Me.mnuExpPaidTo})
        Me.mnuChangeFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuChangeFilter.ForeColor = System.Drawing.Color.Blue
        Me.mnuChangeFilter.Image = My.Resources.Resources.FindHS
        Me.mnuChangeFilter.Name = "mnuChangeFilter"
        Me.mnuChangeFilter.Size = New System.Drawing.Size(94, 20)
        Me.mnuChangeFilter.Text = "&Show Me..."
        '
        'mnuExpShowAll
        '
        Me.mnuExpShowAll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subExpAllRecs, Me.subExpAllThisMonth, Me.subExpAllSelMonth, Me.subExpAllSelYr})
        Me.mnuExpShowAll.Name = "mnuExpShowAll"
        Me.mnuExpShowAll.Size = New System.Drawing.Size(177, 22)
        Me.mnuExpShowAll.Text = "Show All..."
        '
        'subExpAllRecs
        '
        Me.subExpAllRecs.Name = "subExpAllRecs"
        Me.subExpAllRecs.Size = New System.Drawing.Size(183, 22)
        Me.subExpAllRecs.Text = "Show All Records"
        '
        'subExpAllThisMonth
        '
        Me.subExpAllThisMonth.Name = "subExpAllThisMonth"
        Me.subExpAllThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpAllThisMonth.Text = "All This Month"
        '
        'subExpAllSelMonth
        '
        Me.subExpAllSelMonth.Name = "subExpAllSelMonth"
        Me.subExpAllSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpAllSelMonth.Text = "All Selected Month"
        '
        'subExpAllSelYr
        '
        Me.subExpAllSelYr.Name = "subExpAllSelYr"
        Me.subExpAllSelYr.Size = New System.Drawing.Size(183, 22)
        Me.subExpAllSelYr.Text = "All Selected Year"
        '
        'mnuExpByFor
        '
        Me.mnuExpByFor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subExpAllFor, Me.subExpForThisMonth, Me.subExpForSelMonth, Me.subExpForSelYr})
        Me.mnuExpByFor.Name = "mnuExpByFor"
        Me.mnuExpByFor.Size = New System.Drawing.Size(177, 22)
        Me.mnuExpByFor.Text = "By Expense For..."
        '
        'subExpAllFor
        '
        Me.subExpAllFor.Name = "subExpAllFor"
        Me.subExpAllFor.Size = New System.Drawing.Size(183, 22)
        Me.subExpAllFor.Text = "Show All Records"
        '
        'subExpForThisMonth
        '
        Me.subExpForThisMonth.Name = "subExpForThisMonth"
        Me.subExpForThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpForThisMonth.Text = "All This Month"
        '
        'subExpForSelMonth
        '
        Me.subExpForSelMonth.Name = "subExpForSelMonth"
        Me.subExpForSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpForSelMonth.Text = "All Selected Month"
        '
        'subExpForSelYr
        '
        Me.subExpForSelYr.Name = "subExpForSelYr"
        Me.subExpForSelYr.Size = New System.Drawing.Size(183, 22)
        Me.subExpForSelYr.Text = "All Selected Year"
        '
        'mnuExpByType
        '
        Me.mnuExpByType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subExpTypeAllRecords, Me.subExpTypeThisMonth, Me.subExpTypeSelMonth, Me.subExpTypeSelYear})
        Me.mnuExpByType.Name = "mnuExpByType"
        Me.mnuExpByType.Size = New System.Drawing.Size(177, 22)
        Me.mnuExpByType.Text = "By Category..."
        '
        'subExpTypeAllRecords
        '
        Me.subExpTypeAllRecords.Name = "subExpTypeAllRecords"
        Me.subExpTypeAllRecords.Size = New System.Drawing.Size(183, 22)
        Me.subExpTypeAllRecords.Text = "Show All Records"
        '
        'subExpTypeThisMonth
        '
        Me.subExpTypeThisMonth.Name = "subExpTypeThisMonth"
        Me.subExpTypeThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpTypeThisMonth.Text = "All This Month"
        '
        'subExpTypeSelMonth
        '
        Me.subExpTypeSelMonth.Name = "subExpTypeSelMonth"
        Me.subExpTypeSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpTypeSelMonth.Text = "All Selected Month"
        '
        'subExpTypeSelYear
        '
        Me.subExpTypeSelYear.Name = "subExpTypeSelYear"
        Me.subExpTypeSelYear.Size = New System.Drawing.Size(183, 22)
        Me.subExpTypeSelYear.Text = "All Selected Year"
        '
        'mnuExpBySubcat
        '
        Me.mnuExpBySubcat.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subExpSubcatAll, Me.subExpSubcatAllThisMonth, Me.subExpSubcatSelMonth, Me.subExpSubcatSelYr})
        Me.mnuExpBySubcat.Name = "mnuExpBySubcat"
        Me.mnuExpBySubcat.Size = New System.Drawing.Size(177, 22)
        Me.mnuExpBySubcat.Text = "By Subcategory..."
        '
        'subExpSubcatAll
        '
        Me.subExpSubcatAll.Name = "subExpSubcatAll"
        Me.subExpSubcatAll.Size = New System.Drawing.Size(183, 22)
        Me.subExpSubcatAll.Text = "Show All Records"
        '
        'subExpSubcatAllThisMonth
        '
        Me.subExpSubcatAllThisMonth.Name = "subExpSubcatAllThisMonth"
        Me.subExpSubcatAllThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpSubcatAllThisMonth.Text = "All This Month"
        '
        'subExpSubcatSelMonth
        '
        Me.subExpSubcatSelMonth.Name = "subExpSubcatSelMonth"
        Me.subExpSubcatSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subExpSubcatSelMonth.Text = "All Selected Month"
        '
        'subExpSubcatSelYr
        '
        Me.subExpSubcatSelYr.Name = "subExpSubcatSelYr"
        Me.subExpSubcatSelYr.Size = New System.Drawing.Size(183, 22)
        Me.subExpSubcatSelYr.Text = "All Selected Year"
        '
        'mnuExpPaidTo
        '
        Me.mnuExpPaidTo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subExpPaidtoAll})
        Me.mnuExpPaidTo.Name = "mnuExpPaidTo"
        Me.mnuExpPaidTo.Size = New System.Drawing.Size(177, 22)
        Me.mnuExpPaidTo.Text = "By Paid to/From"
        '
        'subExpPaidtoAll
        '
        Me.subExpPaidtoAll.Name = "subExpPaidtoAll"
        Me.subExpPaidtoAll.Size = New System.Drawing.Size(180, 22)
        Me.subExpPaidtoAll.Text = "Show All Records"
        '
        'cboSecondList
        '
        Me.cboSecondList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSecondList.ForeColor = System.Drawing.Color.Blue
        Me.cboSecondList.MaxDropDownItems = 25
        Me.cboSecondList.Name = "cboSecondList"
        Me.cboSecondList.Size = New System.Drawing.Size(160, 22)
        Me.cboSecondList.Visible = False
        '
        'cboSelList
        '
        Me.cboSelList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelList.ForeColor = System.Drawing.Color.Blue
        Me.cboSelList.MaxDropDownItems = 25
        Me.cboSelList.Name = "cboSelList"
        Me.cboSelList.Size = New System.Drawing.Size(160, 22)
        Me.cboSelList.Visible = False
        '
        'btnSynchHome
        '
        Me.btnSynchHome.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSynchHome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportNewRecordsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ExportAndOverwriteAllToOracleToolStripMenuItem})
        Me.btnSynchHome.ForeColor = System.Drawing.Color.Blue
        Me.btnSynchHome.Name = "btnSynchHome"
        Me.btnSynchHome.Size = New System.Drawing.Size(132, 20)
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
        'ExportAndOverwriteAllToOracleToolStripMenuItem
        '
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Name = "ExportAndOverwriteAllToOracleToolStripMenuItem"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Text = "Export Selected Records to Oracle"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = False
        '
        'btnPhotos
        '
        Me.btnPhotos.ForeColor = System.Drawing.Color.Blue
        Me.btnPhotos.Image = My.Resources.Resources.AttachmentHS
        Me.btnPhotos.Name = "btnPhotos"
        Me.btnPhotos.Size = New System.Drawing.Size(62, 20)
        Me.btnPhotos.Text = "Files"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnList
        '
        Me.btnList.ForeColor = System.Drawing.Color.Blue
        Me.btnList.Location = New System.Drawing.Point(313, 97)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(27, 24)
        Me.btnList.TabIndex = 124
        Me.btnList.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnList, "Adjust Categories and Subcategories")
        Me.btnList.UseVisualStyleBackColor = True
        '
        'btnUdateCal
        '
        Me.btnUdateCal.BackgroundImage = CType(resources.GetObject("btnUdateCal.BackgroundImage"), System.Drawing.Image)
        Me.btnUdateCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUdateCal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUdateCal.Location = New System.Drawing.Point(313, 147)
        Me.btnUdateCal.Name = "btnUdateCal"
        Me.btnUdateCal.Size = New System.Drawing.Size(27, 24)
        Me.btnUdateCal.TabIndex = 127
        Me.btnUdateCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnUdateCal, "Select a date")
        Me.btnUdateCal.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(391, 269)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(279, 17)
        Me.Label4.TabIndex = 113
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(10, 274)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 14)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "Listing of Current Income and Expenditure Records"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.LOG_TransTypeComboBox)
        Me.GroupBox1.Controls.Add(Me.btnList)
        Me.GroupBox1.Controls.Add(Me.btnUdateCal)
        Me.GroupBox1.Controls.Add(LOG_CostLabel)
        Me.GroupBox1.Controls.Add(LOG_CommentLabel)
        Me.GroupBox1.Controls.Add(LOG_PoTicketNumLabel)
        Me.GroupBox1.Controls.Add(LOG_AssigneeLabel)
        Me.GroupBox1.Controls.Add(LOG_DateLabel)
        Me.GroupBox1.Controls.Add(LOG_UserIDLabel)
        Me.GroupBox1.Controls.Add(TYPE_IDLabel)
        Me.GroupBox1.Controls.Add(LOG_SubTypeLabel)
        Me.GroupBox1.Controls.Add(LOG_RecTypeLabel)
        Me.GroupBox1.Controls.Add(LOG_PayeeLabel)
        Me.GroupBox1.Controls.Add(Me.LOG_IDTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_AssigneeTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_DateTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_UserIDTextBox)
        Me.GroupBox1.Controls.Add(Me.TYPE_IDComboBox)
        Me.GroupBox1.Controls.Add(Me.LOG_SubTypeTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_CostTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_CommentTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_PoTicketNumTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_RecTypeTextBox)
        Me.GroupBox1.Controls.Add(Me.ACCOUNT_IDTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_PayeeTextBox)
        Me.GroupBox1.Controls.Add(Me.LOG_DeductableCheckBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(4, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(668, 199)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Expense and Income Information"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(473, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(182, 20)
        Me.Label3.TabIndex = 150
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(473, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 20)
        Me.Label2.TabIndex = 149
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.BbtnOk)
        Me.Panel1.Controls.Add(Me.MonthCalendar1)
        Me.Panel1.Location = New System.Drawing.Point(10, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(421, 10)
        Me.Panel1.TabIndex = 147
        Me.Panel1.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(288, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 60)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Select a date to insert."
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.Location = New System.Drawing.Point(291, 129)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'BbtnOk
        '
        Me.BbtnOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BbtnOk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BbtnOk.Image = My.Resources.Resources.NavForward
        Me.BbtnOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BbtnOk.Location = New System.Drawing.Point(291, 101)
        Me.BbtnOk.Name = "BbtnOk"
        Me.BbtnOk.Size = New System.Drawing.Size(97, 23)
        Me.BbtnOk.TabIndex = 0
        Me.BbtnOk.Text = "Insert"
        Me.BbtnOk.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(15, 2)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'LOG_TransTypeComboBox
        '
        Me.LOG_TransTypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LOG_TransTypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LOG_TransTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_TransType", True))
        Me.LOG_TransTypeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOG_TransTypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_TransTypeComboBox.FormattingEnabled = True
        Me.LOG_TransTypeComboBox.Items.AddRange(New Object() {"Debit", "Credit"})
        Me.LOG_TransTypeComboBox.Location = New System.Drawing.Point(148, 18)
        Me.LOG_TransTypeComboBox.Name = "LOG_TransTypeComboBox"
        Me.LOG_TransTypeComboBox.Size = New System.Drawing.Size(192, 22)
        Me.LOG_TransTypeComboBox.TabIndex = 120
        '
        'LOG_IDTextBox
        '
        Me.LOG_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_ID", True))
        Me.LOG_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOG_IDTextBox.Location = New System.Drawing.Point(301, 22)
        Me.LOG_IDTextBox.Name = "LOG_IDTextBox"
        Me.LOG_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.LOG_IDTextBox.TabIndex = 132
        Me.LOG_IDTextBox.TabStop = False
        '
        'LOG_AssigneeTextBox
        '
        Me.LOG_AssigneeTextBox.BackColor = System.Drawing.Color.White
        Me.LOG_AssigneeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_Assignee", True))
        Me.LOG_AssigneeTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_AssigneeTextBox.Location = New System.Drawing.Point(148, 71)
        Me.LOG_AssigneeTextBox.Name = "LOG_AssigneeTextBox"
        Me.LOG_AssigneeTextBox.Size = New System.Drawing.Size(192, 20)
        Me.LOG_AssigneeTextBox.TabIndex = 122
        '
        'LOG_DateTextBox
        '
        Me.LOG_DateTextBox.CausesValidation = False
        Me.LOG_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_Date", True))
        Me.LOG_DateTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_DateTextBox.Location = New System.Drawing.Point(148, 149)
        Me.LOG_DateTextBox.Name = "LOG_DateTextBox"
        Me.LOG_DateTextBox.Size = New System.Drawing.Size(159, 20)
        Me.LOG_DateTextBox.TabIndex = 126
        '
        'LOG_UserIDTextBox
        '
        Me.LOG_UserIDTextBox.BackColor = System.Drawing.Color.White
        Me.LOG_UserIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_UserID", True))
        Me.LOG_UserIDTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_UserIDTextBox.Location = New System.Drawing.Point(148, 175)
        Me.LOG_UserIDTextBox.Name = "LOG_UserIDTextBox"
        Me.LOG_UserIDTextBox.ReadOnly = True
        Me.LOG_UserIDTextBox.Size = New System.Drawing.Size(192, 20)
        Me.LOG_UserIDTextBox.TabIndex = 128
        Me.LOG_UserIDTextBox.TabStop = False
        '
        'TYPE_IDComboBox
        '
        Me.TYPE_IDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TYPE_IDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TYPE_IDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblMaintLogBindingSource, "TYPE_ID", True))
        Me.TYPE_IDComboBox.DataSource = Me.TblTypesBindingSource
        Me.TYPE_IDComboBox.DisplayMember = "TYPE_Type"
        Me.TYPE_IDComboBox.ForeColor = System.Drawing.Color.Black
        Me.TYPE_IDComboBox.FormattingEnabled = True
        Me.TYPE_IDComboBox.Location = New System.Drawing.Point(148, 97)
        Me.TYPE_IDComboBox.MaxDropDownItems = 25
        Me.TYPE_IDComboBox.Name = "TYPE_IDComboBox"
        Me.TYPE_IDComboBox.Size = New System.Drawing.Size(159, 22)
        Me.TYPE_IDComboBox.TabIndex = 123
        Me.TYPE_IDComboBox.ValueMember = "TYPE_ID"
        '
        'LOG_SubTypeTextBox
        '
        Me.LOG_SubTypeTextBox.BackColor = System.Drawing.Color.White
        Me.LOG_SubTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_SubType", True))
        Me.LOG_SubTypeTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_SubTypeTextBox.Location = New System.Drawing.Point(148, 123)
        Me.LOG_SubTypeTextBox.Name = "LOG_SubTypeTextBox"
        Me.LOG_SubTypeTextBox.ReadOnly = True
        Me.LOG_SubTypeTextBox.Size = New System.Drawing.Size(192, 20)
        Me.LOG_SubTypeTextBox.TabIndex = 125
        '
        'LOG_CostTextBox
        '
        Me.LOG_CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_Cost", True))
        Me.LOG_CostTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOG_CostTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_CostTextBox.Location = New System.Drawing.Point(505, 18)
        Me.LOG_CostTextBox.Name = "LOG_CostTextBox"
        Me.LOG_CostTextBox.Size = New System.Drawing.Size(150, 21)
        Me.LOG_CostTextBox.TabIndex = 129
        '
        'LOG_CommentTextBox
        '
        Me.LOG_CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_Comment", True))
        Me.LOG_CommentTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_CommentTextBox.Location = New System.Drawing.Point(505, 70)
        Me.LOG_CommentTextBox.Multiline = True
        Me.LOG_CommentTextBox.Name = "LOG_CommentTextBox"
        Me.LOG_CommentTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LOG_CommentTextBox.Size = New System.Drawing.Size(150, 51)
        Me.LOG_CommentTextBox.TabIndex = 131
        '
        'LOG_PoTicketNumTextBox
        '
        Me.LOG_PoTicketNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_PoTicketNum", True))
        Me.LOG_PoTicketNumTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_PoTicketNumTextBox.Location = New System.Drawing.Point(505, 44)
        Me.LOG_PoTicketNumTextBox.Name = "LOG_PoTicketNumTextBox"
        Me.LOG_PoTicketNumTextBox.Size = New System.Drawing.Size(150, 20)
        Me.LOG_PoTicketNumTextBox.TabIndex = 130
        '
        'LOG_RecTypeTextBox
        '
        Me.LOG_RecTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_RecType", True))
        Me.LOG_RecTypeTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOG_RecTypeTextBox.Location = New System.Drawing.Point(242, 18)
        Me.LOG_RecTypeTextBox.Name = "LOG_RecTypeTextBox"
        Me.LOG_RecTypeTextBox.Size = New System.Drawing.Size(10, 18)
        Me.LOG_RecTypeTextBox.TabIndex = 133
        Me.LOG_RecTypeTextBox.TabStop = False
        '
        'ACCOUNT_IDTextBox
        '
        Me.ACCOUNT_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "ACCOUNT_ID", True))
        Me.ACCOUNT_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACCOUNT_IDTextBox.Location = New System.Drawing.Point(258, 18)
        Me.ACCOUNT_IDTextBox.Name = "ACCOUNT_IDTextBox"
        Me.ACCOUNT_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.ACCOUNT_IDTextBox.TabIndex = 134
        Me.ACCOUNT_IDTextBox.TabStop = False
        '
        'LOG_PayeeTextBox
        '
        Me.LOG_PayeeTextBox.BackColor = System.Drawing.Color.White
        Me.LOG_PayeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaintLogBindingSource, "LOG_Payee", True))
        Me.LOG_PayeeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOG_PayeeTextBox.ForeColor = System.Drawing.Color.Black
        Me.LOG_PayeeTextBox.Location = New System.Drawing.Point(148, 45)
        Me.LOG_PayeeTextBox.Name = "LOG_PayeeTextBox"
        Me.LOG_PayeeTextBox.ReadOnly = True
        Me.LOG_PayeeTextBox.Size = New System.Drawing.Size(192, 21)
        Me.LOG_PayeeTextBox.TabIndex = 121
        '
        'LOG_DeductableCheckBox
        '
        Me.LOG_DeductableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblMaintLogBindingSource, "LOG_Deductable", True))
        Me.LOG_DeductableCheckBox.Location = New System.Drawing.Point(505, 127)
        Me.LOG_DeductableCheckBox.Name = "LOG_DeductableCheckBox"
        Me.LOG_DeductableCheckBox.Size = New System.Drawing.Size(134, 24)
        Me.LOG_DeductableCheckBox.TabIndex = 135
        Me.LOG_DeductableCheckBox.Text = "Deductable"
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "K9ExpenseDataSet_tblMaintLog"
        ReportDataSource1.Value = Me.TblMaintLogBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptExpense.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(4, 348)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(85, 44)
        Me.ReportViewer1.TabIndex = 148
        Me.ReportViewer1.Visible = False
        '
        'Expenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(684, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cboTypeSel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TblMaintLogDataGridView)
        Me.Controls.Add(Me.TblMaintLogBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Expenses"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expenses and Income "
        CType(Me.TblMaintLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMaintLogBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblMaintLogBindingNavigator.ResumeLayout(False)
        Me.TblMaintLogBindingNavigator.PerformLayout()
        CType(Me.TblMaintLogDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TblMaintLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents K9ExpenseDataSet As WELDEFEN.K9ExpenseDataSet
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents cboTypeSel As System.Windows.Forms.ComboBox
    Friend WithEvents TblTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMaintLogTableAdapter As WELDEFEN.K9ExpenseDataSetTableAdapters.tblMaintLogTableAdapter
    Friend WithEvents TblMaintLogBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAddExpense As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblMaintLogBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDeleteExpense As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblMaintLogDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblTypesTableAdapter As WELDEFEN.K9ExpenseDataSetTableAdapters.tblTypesTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuChangeFilter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpShowAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpAllRecs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpAllThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpAllSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpAllSelYr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpByFor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpAllFor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpForThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpForSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpForSelYr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpByType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpTypeAllRecords As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpTypeThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpTypeSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpTypeSelYear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpBySubcat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpSubcatAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpSubcatAllThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpSubcatSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpSubcatSelYr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpPaidTo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subExpPaidtoAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboSecondList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cboSelList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnSynchHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportNewRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAndOverwriteAllToOracleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPhotos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents btnUdateCal As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents BbtnOk As System.Windows.Forms.Button
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents LOG_TransTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LOG_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_AssigneeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_UserIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TYPE_IDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LOG_SubTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_CostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_PoTicketNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_RecTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACCOUNT_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_PayeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOG_DeductableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
