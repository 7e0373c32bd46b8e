Partial Class Medical
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Medical))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.VettreatmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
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
        Me.btnSetReminder = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbWrapOff = New System.Windows.Forms.RadioButton
        Me.rbWrapOn = New System.Windows.Forms.RadioButton
        Me.VetRecord_HandlerTextBox = New System.Windows.Forms.TextBox
        Me.VetRecord_K9TextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnUdateCal = New System.Windows.Forms.Button
        Me.VetRecord_VetComboBox = New System.Windows.Forms.ComboBox
        Me.VetRecord_TypeComboBox = New System.Windows.Forms.ComboBox
        Me.VetRecord_IDTextBox = New System.Windows.Forms.TextBox
        Me.VetRecord_ExpRecExistsCheckBox = New System.Windows.Forms.CheckBox
        Me.VetRecord_ExpenseIdTextBox = New System.Windows.Forms.TextBox
        Me.VetRecord_DateTextBox = New System.Windows.Forms.TextBox
        Me.VetRecord_NextVisitTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.VetRecord_MedsTextBox = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.VetRecord_InstrTextBox = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.VetRecord_NotesTextBox = New System.Windows.Forms.TextBox
        Me.VettreatmentDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VetID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.VettreatmentBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnAddMedical = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.VettreatmentBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnDelete = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReport = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuChangeFilter = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMedShowAll = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedAllRecs = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedAllThisMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedAllSelMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedAllSelYr = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMedByHandler = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedAllHandler = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedHandlerThisMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedHandlerSelMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedHandlerSelYr = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMedByK9 = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedK9All = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedK9AllThisMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedK9SelMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedK9SelYr = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMedByType = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedTypeAllRecords = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedTypeThisMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedTypeSelMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.subMedTypeSelYear = New System.Windows.Forms.ToolStripMenuItem
        Me.cboSecondList = New System.Windows.Forms.ToolStripComboBox
        Me.cboSelList = New System.Windows.Forms.ToolStripComboBox
        Me.btnSynchHome = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportNewRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportNewRecordsToOracleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnPhotos = New System.Windows.Forms.ToolStripMenuItem
        Me.VettreatmentTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.vettreatmentTableAdapter
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
        Dim VetRecord_K9Label As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_DateLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_MedsLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_TypeLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_InstrLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_ExpRecExistsLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_NextVisitLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_VetLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim VetRecord_NotesLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        CType(Me.VettreatmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.VettreatmentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VettreatmentBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VettreatmentBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'VetRecord_K9Label
        '
        VetRecord_K9Label.AutoSize = True
        VetRecord_K9Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_K9Label.Location = New System.Drawing.Point(65, 54)
        VetRecord_K9Label.Name = "VetRecord_K9Label"
        VetRecord_K9Label.Size = New System.Drawing.Size(31, 14)
        VetRecord_K9Label.TabIndex = 2
        VetRecord_K9Label.Text = "K-9 *"
        '
        'VetRecord_DateLabel
        '
        VetRecord_DateLabel.AutoSize = True
        VetRecord_DateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_DateLabel.Location = New System.Drawing.Point(67, 28)
        VetRecord_DateLabel.Name = "VetRecord_DateLabel"
        VetRecord_DateLabel.Size = New System.Drawing.Size(29, 14)
        VetRecord_DateLabel.TabIndex = 4
        VetRecord_DateLabel.Text = "Date"
        '
        'VetRecord_MedsLabel
        '
        VetRecord_MedsLabel.AutoSize = True
        VetRecord_MedsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_MedsLabel.Location = New System.Drawing.Point(28, 17)
        VetRecord_MedsLabel.Name = "VetRecord_MedsLabel"
        VetRecord_MedsLabel.Size = New System.Drawing.Size(152, 14)
        VetRecord_MedsLabel.TabIndex = 8
        VetRecord_MedsLabel.Text = "Medications prescribed by vet"
        '
        'VetRecord_TypeLabel
        '
        VetRecord_TypeLabel.AutoSize = True
        VetRecord_TypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_TypeLabel.Location = New System.Drawing.Point(65, 80)
        VetRecord_TypeLabel.Name = "VetRecord_TypeLabel"
        VetRecord_TypeLabel.Size = New System.Drawing.Size(31, 14)
        VetRecord_TypeLabel.TabIndex = 6
        VetRecord_TypeLabel.Text = "Type"
        '
        'VetRecord_ExpRecExistsLabel
        '
        VetRecord_ExpRecExistsLabel.AutoSize = True
        VetRecord_ExpRecExistsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_ExpRecExistsLabel.Location = New System.Drawing.Point(508, 117)
        VetRecord_ExpRecExistsLabel.Name = "VetRecord_ExpRecExistsLabel"
        VetRecord_ExpRecExistsLabel.Size = New System.Drawing.Size(81, 14)
        VetRecord_ExpRecExistsLabel.TabIndex = 10
        VetRecord_ExpRecExistsLabel.Text = "Expense exists"
        VetRecord_ExpRecExistsLabel.Visible = False
        '
        'VetRecord_InstrLabel
        '
        VetRecord_InstrLabel.AutoSize = True
        VetRecord_InstrLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_InstrLabel.Location = New System.Drawing.Point(28, 16)
        VetRecord_InstrLabel.Name = "VetRecord_InstrLabel"
        VetRecord_InstrLabel.Size = New System.Drawing.Size(125, 14)
        VetRecord_InstrLabel.TabIndex = 14
        VetRecord_InstrLabel.Text = "Instructions given by vet"
        '
        'VetRecord_NextVisitLabel
        '
        VetRecord_NextVisitLabel.AutoSize = True
        VetRecord_NextVisitLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_NextVisitLabel.Location = New System.Drawing.Point(56, 134)
        VetRecord_NextVisitLabel.Name = "VetRecord_NextVisitLabel"
        VetRecord_NextVisitLabel.Size = New System.Drawing.Size(92, 14)
        VetRecord_NextVisitLabel.TabIndex = 20
        VetRecord_NextVisitLabel.Text = "Next Appointment"
        '
        'VetRecord_VetLabel
        '
        VetRecord_VetLabel.AutoSize = True
        VetRecord_VetLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_VetLabel.Location = New System.Drawing.Point(43, 108)
        VetRecord_VetLabel.Name = "VetRecord_VetLabel"
        VetRecord_VetLabel.Size = New System.Drawing.Size(53, 14)
        VetRecord_VetLabel.TabIndex = 22
        VetRecord_VetLabel.Text = "Vet name"
        '
        'VetRecord_NotesLabel
        '
        VetRecord_NotesLabel.AutoSize = True
        VetRecord_NotesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VetRecord_NotesLabel.ForeColor = System.Drawing.Color.Black
        VetRecord_NotesLabel.Location = New System.Drawing.Point(28, 16)
        VetRecord_NotesLabel.Name = "VetRecord_NotesLabel"
        VetRecord_NotesLabel.Size = New System.Drawing.Size(173, 14)
        VetRecord_NotesLabel.TabIndex = 14
        VetRecord_NotesLabel.Text = "Reason for Treatment/ Explanation"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(10, 160)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(145, 14)
        Label1.TabIndex = 24
        Label1.Text = "Handler/ Person taking  K-9 *"
        '
        'VettreatmentBindingSource
        '
        Me.VettreatmentBindingSource.DataMember = "vettreatment"
        Me.VettreatmentBindingSource.DataSource = Me.WELDEFENDataSet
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
        Me.SplitContainer1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.VettreatmentDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(676, 437)
        Me.SplitContainer1.SplitterDistance = 315
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(12, 298)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(151, 14)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "Listing of K-9 Medical records"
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
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(15, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(649, 230)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.btnSetReminder)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.VetRecord_HandlerTextBox)
        Me.TabPage1.Controls.Add(Me.VetRecord_K9TextBox)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.btnUdateCal)
        Me.TabPage1.Controls.Add(Me.VetRecord_VetComboBox)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.VetRecord_TypeComboBox)
        Me.TabPage1.Controls.Add(Me.VetRecord_IDTextBox)
        Me.TabPage1.Controls.Add(VetRecord_ExpRecExistsLabel)
        Me.TabPage1.Controls.Add(VetRecord_TypeLabel)
        Me.TabPage1.Controls.Add(Me.VetRecord_ExpRecExistsCheckBox)
        Me.TabPage1.Controls.Add(VetRecord_DateLabel)
        Me.TabPage1.Controls.Add(Me.VetRecord_ExpenseIdTextBox)
        Me.TabPage1.Controls.Add(VetRecord_K9Label)
        Me.TabPage1.Controls.Add(Me.VetRecord_DateTextBox)
        Me.TabPage1.Controls.Add(VetRecord_NextVisitLabel)
        Me.TabPage1.Controls.Add(Me.VetRecord_NextVisitTextBox)
        Me.TabPage1.Controls.Add(VetRecord_VetLabel)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(641, 203)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.BbtnOk)
        Me.Panel1.Controls.Add(Me.MonthCalendar1)
        Me.Panel1.Location = New System.Drawing.Point(150, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(471, 10)
        Me.Panel1.TabIndex = 80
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
        Me.GroupBox2.Location = New System.Drawing.Point(284, 68)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(164, 63)
        Me.GroupBox2.TabIndex = 10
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
        Me.Label6.Location = New System.Drawing.Point(294, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 48)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Select a date to insert."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.Location = New System.Drawing.Point(371, 144)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 23)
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
        Me.BbtnOk.Location = New System.Drawing.Point(280, 144)
        Me.BbtnOk.Name = "BbtnOk"
        Me.BbtnOk.Size = New System.Drawing.Size(89, 23)
        Me.BbtnOk.TabIndex = 0
        Me.BbtnOk.Text = "Insert"
        Me.BbtnOk.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(15, 5)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 2
        '
        'btnSetReminder
        '
        Me.btnSetReminder.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetReminder.ForeColor = System.Drawing.Color.Blue
        Me.btnSetReminder.Location = New System.Drawing.Point(452, 23)
        Me.btnSetReminder.Name = "btnSetReminder"
        Me.btnSetReminder.Size = New System.Drawing.Size(123, 24)
        Me.btnSetReminder.TabIndex = 83
        Me.btnSetReminder.Text = "Set Appt. Reminder"
        Me.btnSetReminder.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbWrapOff)
        Me.GroupBox1.Controls.Add(Me.rbWrapOn)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(387, 138)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(242, 36)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vet's Instructions details"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Select whether the entire narrative is displayed or condensed.")
        '
        'rbWrapOff
        '
        Me.rbWrapOff.AutoSize = True
        Me.rbWrapOff.BackColor = System.Drawing.Color.Transparent
        Me.rbWrapOff.Checked = True
        Me.rbWrapOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbWrapOff.ForeColor = System.Drawing.Color.Black
        Me.rbWrapOff.Location = New System.Drawing.Point(125, 14)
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
        'VetRecord_HandlerTextBox
        '
        Me.VetRecord_HandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_Handler", True))
        Me.VetRecord_HandlerTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_HandlerTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_HandlerTextBox.Location = New System.Drawing.Point(183, 157)
        Me.VetRecord_HandlerTextBox.Name = "VetRecord_HandlerTextBox"
        Me.VetRecord_HandlerTextBox.Size = New System.Drawing.Size(177, 20)
        Me.VetRecord_HandlerTextBox.TabIndex = 5
        '
        'VetRecord_K9TextBox
        '
        Me.VetRecord_K9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_K9", True))
        Me.VetRecord_K9TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_K9TextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_K9TextBox.Location = New System.Drawing.Point(126, 51)
        Me.VetRecord_K9TextBox.Name = "VetRecord_K9TextBox"
        Me.VetRecord_K9TextBox.Size = New System.Drawing.Size(234, 20)
        Me.VetRecord_K9TextBox.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(19, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(238, 14)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Enter K-9 Medical treatment records here."
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(334, 129)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 24)
        Me.Button1.TabIndex = 56
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnUdateCal
        '
        Me.btnUdateCal.BackgroundImage = CType(resources.GetObject("btnUdateCal.BackgroundImage"), System.Drawing.Image)
        Me.btnUdateCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUdateCal.Location = New System.Drawing.Point(334, 23)
        Me.btnUdateCal.Name = "btnUdateCal"
        Me.btnUdateCal.Size = New System.Drawing.Size(26, 24)
        Me.btnUdateCal.TabIndex = 55
        Me.btnUdateCal.TabStop = False
        Me.btnUdateCal.UseVisualStyleBackColor = True
        '
        'VetRecord_VetComboBox
        '
        Me.VetRecord_VetComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VetRecord_VetComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VetRecord_VetComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_Vet", True))
        Me.VetRecord_VetComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_VetComboBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_VetComboBox.FormattingEnabled = True
        Me.VetRecord_VetComboBox.Location = New System.Drawing.Point(126, 105)
        Me.VetRecord_VetComboBox.Name = "VetRecord_VetComboBox"
        Me.VetRecord_VetComboBox.Size = New System.Drawing.Size(234, 22)
        Me.VetRecord_VetComboBox.TabIndex = 3
        '
        'VetRecord_TypeComboBox
        '
        Me.VetRecord_TypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VetRecord_TypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VetRecord_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_Type", True))
        Me.VetRecord_TypeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_TypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_TypeComboBox.FormattingEnabled = True
        Me.VetRecord_TypeComboBox.Location = New System.Drawing.Point(126, 77)
        Me.VetRecord_TypeComboBox.Name = "VetRecord_TypeComboBox"
        Me.VetRecord_TypeComboBox.Size = New System.Drawing.Size(234, 22)
        Me.VetRecord_TypeComboBox.TabIndex = 2
        '
        'VetRecord_IDTextBox
        '
        Me.VetRecord_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_ID", True))
        Me.VetRecord_IDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_IDTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_IDTextBox.Location = New System.Drawing.Point(272, 51)
        Me.VetRecord_IDTextBox.Name = "VetRecord_IDTextBox"
        Me.VetRecord_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.VetRecord_IDTextBox.TabIndex = 1
        Me.VetRecord_IDTextBox.TabStop = False
        '
        'VetRecord_ExpRecExistsCheckBox
        '
        Me.VetRecord_ExpRecExistsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VettreatmentBindingSource, "VetRecord_ExpRecExists", True))
        Me.VetRecord_ExpRecExistsCheckBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_ExpRecExistsCheckBox.Location = New System.Drawing.Point(604, 113)
        Me.VetRecord_ExpRecExistsCheckBox.Name = "VetRecord_ExpRecExistsCheckBox"
        Me.VetRecord_ExpRecExistsCheckBox.Size = New System.Drawing.Size(26, 24)
        Me.VetRecord_ExpRecExistsCheckBox.TabIndex = 6
        Me.VetRecord_ExpRecExistsCheckBox.Visible = False
        '
        'VetRecord_ExpenseIdTextBox
        '
        Me.VetRecord_ExpenseIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_ExpenseId", True))
        Me.VetRecord_ExpenseIdTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_ExpenseIdTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_ExpenseIdTextBox.Location = New System.Drawing.Point(247, 51)
        Me.VetRecord_ExpenseIdTextBox.Name = "VetRecord_ExpenseIdTextBox"
        Me.VetRecord_ExpenseIdTextBox.Size = New System.Drawing.Size(10, 20)
        Me.VetRecord_ExpenseIdTextBox.TabIndex = 17
        Me.VetRecord_ExpenseIdTextBox.TabStop = False
        '
        'VetRecord_DateTextBox
        '
        Me.VetRecord_DateTextBox.CausesValidation = False
        Me.VetRecord_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_Date", True))
        Me.VetRecord_DateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_DateTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_DateTextBox.Location = New System.Drawing.Point(126, 25)
        Me.VetRecord_DateTextBox.Name = "VetRecord_DateTextBox"
        Me.VetRecord_DateTextBox.Size = New System.Drawing.Size(202, 20)
        Me.VetRecord_DateTextBox.TabIndex = 0
        '
        'VetRecord_NextVisitTextBox
        '
        Me.VetRecord_NextVisitTextBox.CausesValidation = False
        Me.VetRecord_NextVisitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_NextVisit", True))
        Me.VetRecord_NextVisitTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_NextVisitTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_NextVisitTextBox.Location = New System.Drawing.Point(183, 131)
        Me.VetRecord_NextVisitTextBox.Name = "VetRecord_NextVisitTextBox"
        Me.VetRecord_NextVisitTextBox.Size = New System.Drawing.Size(145, 20)
        Me.VetRecord_NextVisitTextBox.TabIndex = 4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.VetRecord_MedsTextBox)
        Me.TabPage2.Controls.Add(VetRecord_MedsLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(633, 203)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Medications"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'VetRecord_MedsTextBox
        '
        Me.VetRecord_MedsTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VetRecord_MedsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_Meds", True))
        Me.VetRecord_MedsTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_MedsTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_MedsTextBox.Location = New System.Drawing.Point(31, 34)
        Me.VetRecord_MedsTextBox.Multiline = True
        Me.VetRecord_MedsTextBox.Name = "VetRecord_MedsTextBox"
        Me.VetRecord_MedsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VetRecord_MedsTextBox.Size = New System.Drawing.Size(581, 148)
        Me.VetRecord_MedsTextBox.TabIndex = 9
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.VetRecord_InstrTextBox)
        Me.TabPage3.Controls.Add(VetRecord_InstrLabel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(633, 203)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Instructions"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'VetRecord_InstrTextBox
        '
        Me.VetRecord_InstrTextBox.AcceptsReturn = True
        Me.VetRecord_InstrTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VetRecord_InstrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_Instr", True))
        Me.VetRecord_InstrTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_InstrTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_InstrTextBox.Location = New System.Drawing.Point(31, 33)
        Me.VetRecord_InstrTextBox.Multiline = True
        Me.VetRecord_InstrTextBox.Name = "VetRecord_InstrTextBox"
        Me.VetRecord_InstrTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VetRecord_InstrTextBox.Size = New System.Drawing.Size(581, 148)
        Me.VetRecord_InstrTextBox.TabIndex = 15
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.VetRecord_NotesTextBox)
        Me.TabPage4.Controls.Add(VetRecord_NotesLabel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(633, 203)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Details/Reason for Treatment"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'VetRecord_NotesTextBox
        '
        Me.VetRecord_NotesTextBox.AcceptsReturn = True
        Me.VetRecord_NotesTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VetRecord_NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VettreatmentBindingSource, "VetRecord_Notes", True))
        Me.VetRecord_NotesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VetRecord_NotesTextBox.ForeColor = System.Drawing.Color.Black
        Me.VetRecord_NotesTextBox.Location = New System.Drawing.Point(31, 33)
        Me.VetRecord_NotesTextBox.Multiline = True
        Me.VetRecord_NotesTextBox.Name = "VetRecord_NotesTextBox"
        Me.VetRecord_NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VetRecord_NotesTextBox.Size = New System.Drawing.Size(581, 149)
        Me.VetRecord_NotesTextBox.TabIndex = 15
        '
        'VettreatmentDataGridView
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SteelBlue
        Me.VettreatmentDataGridView.AllowUserToAddRows = False
        Me.VettreatmentDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.VettreatmentDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VettreatmentDataGridView.AutoGenerateColumns = False
        Me.VettreatmentDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.VettreatmentDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.VettreatmentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn11, Me.VetID})
        Me.VettreatmentDataGridView.DataSource = Me.VettreatmentBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VettreatmentDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.VettreatmentDataGridView.Location = New System.Drawing.Point(0, 3)
        Me.VettreatmentDataGridView.Name = "VettreatmentDataGridView"
        Me.VettreatmentDataGridView.Size = New System.Drawing.Size(676, 118)
        Me.VettreatmentDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VetRecord_K9"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "K-9"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VetRecord_Date"
        Me.DataGridViewTextBoxColumn3.FillWeight = 65.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "VetRecord_Type"
        Me.DataGridViewTextBoxColumn4.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Treatment type"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "VetRecord_Notes"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VetRecord_Instr"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Instructions"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "VetRecord_Vet"
        Me.DataGridViewTextBoxColumn11.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Vet name"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'VetID
        '
        Me.VetID.DataPropertyName = "VetRecord_ID"
        Me.VetID.HeaderText = "VetId"
        Me.VetID.Name = "VetID"
        Me.VetID.Visible = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource2.Name = "WELDEFENDataSet_vettreatment"
        ReportDataSource2.Value = Me.VettreatmentBindingSource
        ReportDataSource1.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource1.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptMedical.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(670, 115)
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
        'VettreatmentBindingNavigator
        '
        Me.VettreatmentBindingNavigator.AddNewItem = Nothing
        Me.VettreatmentBindingNavigator.BindingSource = Me.VettreatmentBindingSource
        Me.VettreatmentBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VettreatmentBindingNavigator.DeleteItem = Nothing
        Me.VettreatmentBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddMedical, Me.BindingNavigatorSeparator2, Me.VettreatmentBindingNavigatorSaveItem, Me.BindingNavigatorSeparator, Me.btnDelete, Me.BindingNavigatorSeparator1, Me.btnReport})
        Me.VettreatmentBindingNavigator.Location = New System.Drawing.Point(0, 26)
        Me.VettreatmentBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VettreatmentBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VettreatmentBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VettreatmentBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VettreatmentBindingNavigator.Name = "VettreatmentBindingNavigator"
        Me.VettreatmentBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VettreatmentBindingNavigator.Size = New System.Drawing.Size(676, 25)
        Me.VettreatmentBindingNavigator.TabIndex = 1
        Me.VettreatmentBindingNavigator.Text = "BindingNavigator1"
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
        'btnAddMedical
        '
        Me.btnAddMedical.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddMedical.ForeColor = System.Drawing.Color.Blue
        Me.btnAddMedical.Image = CType(resources.GetObject("btnAddMedical.Image"), System.Drawing.Image)
        Me.btnAddMedical.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddMedical.Name = "btnAddMedical"
        Me.btnAddMedical.Size = New System.Drawing.Size(121, 22)
        Me.btnAddMedical.Text = "Add New Medical"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'VettreatmentBindingNavigatorSaveItem
        '
        Me.VettreatmentBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VettreatmentBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.VettreatmentBindingNavigatorSaveItem.Image = CType(resources.GetObject("VettreatmentBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VettreatmentBindingNavigatorSaveItem.Name = "VettreatmentBindingNavigatorSaveItem"
        Me.VettreatmentBindingNavigatorSaveItem.Size = New System.Drawing.Size(83, 22)
        Me.VettreatmentBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuChangeFilter, Me.cboSecondList, Me.cboSelList, Me.btnSynchHome, Me.btnPhotos})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(676, 26)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuChangeFilter
        '
        Me.mnuChangeFilter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMedShowAll, Me.mnuMedByHandler, Me.mnuMedByK9, Me.mnuMedByType})
        Me.mnuChangeFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuChangeFilter.ForeColor = System.Drawing.Color.Blue
        Me.mnuChangeFilter.Image = My.Resources.Resources.FindHS
        Me.mnuChangeFilter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.mnuChangeFilter.Name = "mnuChangeFilter"
        Me.mnuChangeFilter.Size = New System.Drawing.Size(94, 22)
        Me.mnuChangeFilter.Text = "Show Me..."
        '
        'mnuMedShowAll
        '
        Me.mnuMedShowAll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subMedAllRecs, Me.subMedAllThisMonth, Me.subMedAllSelMonth, Me.subMedAllSelYr})
        Me.mnuMedShowAll.Name = "mnuMedShowAll"
        Me.mnuMedShowAll.Size = New System.Drawing.Size(152, 22)
        Me.mnuMedShowAll.Text = "Show All..."
        '
        'subMedAllRecs
        '
        Me.subMedAllRecs.Name = "subMedAllRecs"
        Me.subMedAllRecs.Size = New System.Drawing.Size(183, 22)
        Me.subMedAllRecs.Text = "Show All Records"
        '
        'subMedAllThisMonth
        '
        Me.subMedAllThisMonth.Name = "subMedAllThisMonth"
        Me.subMedAllThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedAllThisMonth.Text = "All This Month"
        '
        'subMedAllSelMonth
        '
        Me.subMedAllSelMonth.Name = "subMedAllSelMonth"
        Me.subMedAllSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedAllSelMonth.Text = "All Selected Month"
        '
        'subMedAllSelYr
        '
        Me.subMedAllSelYr.Name = "subMedAllSelYr"
        Me.subMedAllSelYr.Size = New System.Drawing.Size(183, 22)
        Me.subMedAllSelYr.Text = "All Selected Year"
        '
        'mnuMedByHandler
        '
        Me.mnuMedByHandler.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subMedAllHandler, Me.subMedHandlerThisMonth, Me.subMedHandlerSelMonth, Me.subMedHandlerSelYr})
        Me.mnuMedByHandler.Name = "mnuMedByHandler"
        Me.mnuMedByHandler.Size = New System.Drawing.Size(152, 22)
        Me.mnuMedByHandler.Text = "By Handler..."
        '
        'subMedAllHandler
        '
        Me.subMedAllHandler.Name = "subMedAllHandler"
        Me.subMedAllHandler.Size = New System.Drawing.Size(183, 22)
        Me.subMedAllHandler.Text = "Show All Records"
        '
        'subMedHandlerThisMonth
        '
        Me.subMedHandlerThisMonth.Name = "subMedHandlerThisMonth"
        Me.subMedHandlerThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedHandlerThisMonth.Text = "All This Month"
        '
        'subMedHandlerSelMonth
        '
        Me.subMedHandlerSelMonth.Name = "subMedHandlerSelMonth"
        Me.subMedHandlerSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedHandlerSelMonth.Text = "All Selected Month"
        '
        'subMedHandlerSelYr
        '
        Me.subMedHandlerSelYr.Name = "subMedHandlerSelYr"
        Me.subMedHandlerSelYr.Size = New System.Drawing.Size(183, 22)
        Me.subMedHandlerSelYr.Text = "All Selected Year"
        '
        'mnuMedByK9
        '
        Me.mnuMedByK9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subMedK9All, Me.subMedK9AllThisMonth, Me.subMedK9SelMonth, Me.subMedK9SelYr})
        Me.mnuMedByK9.Name = "mnuMedByK9"
        Me.mnuMedByK9.Size = New System.Drawing.Size(152, 22)
        Me.mnuMedByK9.Text = "By K-9..."
        '
        'subMedK9All
        '
        Me.subMedK9All.Name = "subMedK9All"
        Me.subMedK9All.Size = New System.Drawing.Size(183, 22)
        Me.subMedK9All.Text = "Show All Records"
        '
        'subMedK9AllThisMonth
        '
        Me.subMedK9AllThisMonth.Name = "subMedK9AllThisMonth"
        Me.subMedK9AllThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedK9AllThisMonth.Text = "All This Month"
        '
        'subMedK9SelMonth
        '
        Me.subMedK9SelMonth.Name = "subMedK9SelMonth"
        Me.subMedK9SelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedK9SelMonth.Text = "All Selected Month"
        '
        'subMedK9SelYr
        '
        Me.subMedK9SelYr.Name = "subMedK9SelYr"
        Me.subMedK9SelYr.Size = New System.Drawing.Size(183, 22)
        Me.subMedK9SelYr.Text = "All Selected Year"
        '
        'mnuMedByType
        '
        Me.mnuMedByType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subMedTypeAllRecords, Me.subMedTypeThisMonth, Me.subMedTypeSelMonth, Me.subMedTypeSelYear})
        Me.mnuMedByType.Name = "mnuMedByType"
        Me.mnuMedByType.Size = New System.Drawing.Size(152, 22)
        Me.mnuMedByType.Text = "By Type..."
        '
        'subMedTypeAllRecords
        '
        Me.subMedTypeAllRecords.Name = "subMedTypeAllRecords"
        Me.subMedTypeAllRecords.Size = New System.Drawing.Size(183, 22)
        Me.subMedTypeAllRecords.Text = "Show All Records"
        '
        'subMedTypeThisMonth
        '
        Me.subMedTypeThisMonth.Name = "subMedTypeThisMonth"
        Me.subMedTypeThisMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedTypeThisMonth.Text = "All This Month"
        '
        'subMedTypeSelMonth
        '
        Me.subMedTypeSelMonth.Name = "subMedTypeSelMonth"
        Me.subMedTypeSelMonth.Size = New System.Drawing.Size(183, 22)
        Me.subMedTypeSelMonth.Text = "All Selected Month"
        '
        'subMedTypeSelYear
        '
        Me.subMedTypeSelYear.Name = "subMedTypeSelYear"
        Me.subMedTypeSelYear.Size = New System.Drawing.Size(183, 22)
        Me.subMedTypeSelYear.Text = "All Selected Year"
        '
        'cboSecondList
        '
        Me.cboSecondList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSecondList.ForeColor = System.Drawing.Color.Blue
        Me.cboSecondList.Name = "cboSecondList"
        Me.cboSecondList.Size = New System.Drawing.Size(121, 22)
        Me.cboSecondList.Visible = False
        '
        'cboSelList
        '
        Me.cboSelList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelList.ForeColor = System.Drawing.Color.Blue
        Me.cboSelList.Name = "cboSelList"
        Me.cboSelList.Size = New System.Drawing.Size(121, 22)
        '
        'btnSynchHome
        '
        Me.btnSynchHome.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSynchHome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportNewRecordsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ExportNewRecordsToOracleToolStripMenuItem, Me.ExportAndOverwriteAllToOracleToolStripMenuItem})
        Me.btnSynchHome.ForeColor = System.Drawing.Color.Blue
        Me.btnSynchHome.Name = "btnSynchHome"
        Me.btnSynchHome.Size = New System.Drawing.Size(132, 22)
        Me.btnSynchHome.Text = "Record Maintenance"
        Me.btnSynchHome.ToolTipText = "View Usage Record maintenance options."
        '
        'ExportNewRecordsToolStripMenuItem
        '
        Me.ExportNewRecordsToolStripMenuItem.Name = "ExportNewRecordsToolStripMenuItem"
        Me.ExportNewRecordsToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ExportNewRecordsToolStripMenuItem.Text = "Export New Records"
        Me.ExportNewRecordsToolStripMenuItem.ToolTipText = resources.GetString("ExportNewRecordsToolStripMenuItem.ToolTipText")
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ExportToolStripMenuItem.Text = "Export and Overwite All"
        Me.ExportToolStripMenuItem.ToolTipText = resources.GetString("ExportToolStripMenuItem.ToolTipText")
        '
        'ExportNewRecordsToOracleToolStripMenuItem
        '
        Me.ExportNewRecordsToOracleToolStripMenuItem.Name = "ExportNewRecordsToOracleToolStripMenuItem"
        Me.ExportNewRecordsToOracleToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ExportNewRecordsToOracleToolStripMenuItem.Text = "Export New Records To Oracle"
        Me.ExportNewRecordsToOracleToolStripMenuItem.Visible = False
        '
        'ExportAndOverwriteAllToOracleToolStripMenuItem
        '
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Name = "ExportAndOverwriteAllToOracleToolStripMenuItem"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Text = "Export and Overwrite All To Oracle"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = False
        '
        'btnPhotos
        '
        Me.btnPhotos.ForeColor = System.Drawing.Color.Blue
        Me.btnPhotos.Image = My.Resources.Resources.AttachmentHS
        Me.btnPhotos.Name = "btnPhotos"
        Me.btnPhotos.Size = New System.Drawing.Size(62, 22)
        Me.btnPhotos.Text = "Files"
        '
        'VettreatmentTableAdapter
        '
        Me.VettreatmentTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'Medical
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(676, 437)
        Me.ControlBox = False
        Me.Controls.Add(Me.VettreatmentBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Medical"
        Me.Text = "Medical"
        CType(Me.VettreatmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.VettreatmentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VettreatmentBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VettreatmentBindingNavigator.ResumeLayout(False)
        Me.VettreatmentBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
