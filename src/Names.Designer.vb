<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Names
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Names))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim Address_Address2Label As System.Windows.Forms.Label
        Dim Address_CityLabel As System.Windows.Forms.Label
        Dim Address_Address1Label As System.Windows.Forms.Label
        Dim Address_StateLabel As System.Windows.Forms.Label
        Dim Address_ZipLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Main_SurnameLabel As System.Windows.Forms.Label
        Dim Main_HairColorLabel As System.Windows.Forms.Label
        Dim Main_EyeColorLabel As System.Windows.Forms.Label
        Dim Main_LastNameLabel As System.Windows.Forms.Label
        Dim Main_HgtLabel As System.Windows.Forms.Label
        Dim Main_FirstNameLabel As System.Windows.Forms.Label
        Dim Main_GenderLabel As System.Windows.Forms.Label
        Dim Main_MiddleNameLabel As System.Windows.Forms.Label
        Dim Main_SSNLabel As System.Windows.Forms.Label
        Dim Main_DOBLabel As System.Windows.Forms.Label
        Me.NameTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTngReport = New WELDEFEN.DsTngReport()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TblMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNameBase = New WELDEFEN.DsNameBase()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnViewAll = New System.Windows.Forms.Button()
        Me.txtNameSelect = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnPhotos = New System.Windows.Forms.Button()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.Main_LastNameTextBox = New System.Windows.Forms.TextBox()
        Me.Main_HairColorComboBox = New System.Windows.Forms.ComboBox()
        Me.Main_SurnameTextBox = New System.Windows.Forms.TextBox()
        Me.Main_EyeColorComboBox = New System.Windows.Forms.ComboBox()
        Me.Main_RaceComboBox = New System.Windows.Forms.ComboBox()
        Me.Main_GenderComboBox = New System.Windows.Forms.ComboBox()
        Me.Main_DOBTextBox = New System.Windows.Forms.TextBox()
        Me.Main_WgtTextBox = New System.Windows.Forms.TextBox()
        Me.Main_HgtTextBox = New System.Windows.Forms.TextBox()
        Me.Main_FirstNameTextBox = New System.Windows.Forms.TextBox()
        Me.Main_SSNTextBox = New System.Windows.Forms.TextBox()
        Me.Main_MiddleNameTextBox = New System.Windows.Forms.TextBox()
        Me.Main_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Main_NewTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnFillStates = New System.Windows.Forms.Button()
        Me.Address_Address1TextBox = New System.Windows.Forms.TextBox()
        Me.AddressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Address_ZipTextBox = New System.Windows.Forms.TextBox()
        Me.Address_CityComboBox = New System.Windows.Forms.ComboBox()
        Me.Address_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Address_IDTextBox = New System.Windows.Forms.TextBox()
        Me.CityLookup = New System.Windows.Forms.Button()
        Me.Main_IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.btnDeleteAddress = New System.Windows.Forms.Button()
        Me.Address_StampTextBox = New System.Windows.Forms.TextBox()
        Me.btnAddAddress = New System.Windows.Forms.Button()
        Me.Address_StateComboBox = New System.Windows.Forms.ComboBox()
        Me.Address_Address2TextBox = New System.Windows.Forms.TextBox()
        Me.TblMainBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAddName = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblMainBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDeleteName = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.btnEditName = New System.Windows.Forms.ToolStripButton()
        Me.btnNameReport = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NameTableTableAdapter = New WELDEFEN.DsTngReportTableAdapters.NameTableTableAdapter()
        Me.TblMainTableAdapter = New WELDEFEN.DsNameBaseTableAdapters.tblMainTableAdapter()
        Me.AddressTableAdapter = New WELDEFEN.DsNameBaseTableAdapters.AddressTableAdapter()
        Address_Address2Label = New System.Windows.Forms.Label()
        Address_CityLabel = New System.Windows.Forms.Label()
        Address_Address1Label = New System.Windows.Forms.Label()
        Address_StateLabel = New System.Windows.Forms.Label()
        Address_ZipLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Main_SurnameLabel = New System.Windows.Forms.Label()
        Main_HairColorLabel = New System.Windows.Forms.Label()
        Main_EyeColorLabel = New System.Windows.Forms.Label()
        Main_LastNameLabel = New System.Windows.Forms.Label()
        Main_HgtLabel = New System.Windows.Forms.Label()
        Main_FirstNameLabel = New System.Windows.Forms.Label()
        Main_GenderLabel = New System.Windows.Forms.Label()
        Main_MiddleNameLabel = New System.Windows.Forms.Label()
        Main_SSNLabel = New System.Windows.Forms.Label()
        Main_DOBLabel = New System.Windows.Forms.Label()
        CType(Me.NameTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TblMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNameBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMainBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblMainBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Address_Address2Label
        '
        Address_Address2Label.AutoSize = True
        Address_Address2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_Address2Label.ForeColor = System.Drawing.Color.Black
        Address_Address2Label.Location = New System.Drawing.Point(6, 74)
        Address_Address2Label.Name = "Address_Address2Label"
        Address_Address2Label.Size = New System.Drawing.Size(58, 14)
        Address_Address2Label.TabIndex = 4
        Address_Address2Label.Text = "Address 2"
        '
        'Address_CityLabel
        '
        Address_CityLabel.AutoSize = True
        Address_CityLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_CityLabel.ForeColor = System.Drawing.Color.Black
        Address_CityLabel.Location = New System.Drawing.Point(39, 100)
        Address_CityLabel.Name = "Address_CityLabel"
        Address_CityLabel.Size = New System.Drawing.Size(25, 14)
        Address_CityLabel.TabIndex = 6
        Address_CityLabel.Text = "City"
        '
        'Address_Address1Label
        '
        Address_Address1Label.AutoSize = True
        Address_Address1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_Address1Label.ForeColor = System.Drawing.Color.Black
        Address_Address1Label.Location = New System.Drawing.Point(6, 48)
        Address_Address1Label.Name = "Address_Address1Label"
        Address_Address1Label.Size = New System.Drawing.Size(58, 14)
        Address_Address1Label.TabIndex = 2
        Address_Address1Label.Text = "Address 1"
        '
        'Address_StateLabel
        '
        Address_StateLabel.AutoSize = True
        Address_StateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_StateLabel.ForeColor = System.Drawing.Color.Black
        Address_StateLabel.Location = New System.Drawing.Point(32, 129)
        Address_StateLabel.Name = "Address_StateLabel"
        Address_StateLabel.Size = New System.Drawing.Size(32, 14)
        Address_StateLabel.TabIndex = 8
        Address_StateLabel.Text = "State"
        '
        'Address_ZipLabel
        '
        Address_ZipLabel.AutoSize = True
        Address_ZipLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_ZipLabel.ForeColor = System.Drawing.Color.Black
        Address_ZipLabel.Location = New System.Drawing.Point(175, 129)
        Address_ZipLabel.Name = "Address_ZipLabel"
        Address_ZipLabel.Size = New System.Drawing.Size(22, 14)
        Address_ZipLabel.TabIndex = 10
        Address_ZipLabel.Text = "Zip"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(205, 103)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(27, 14)
        Label4.TabIndex = 53
        Label4.Text = "Age"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(144, 155)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(32, 14)
        Label2.TabIndex = 48
        Label2.Text = "Race"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(178, 182)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(26, 14)
        Label1.TabIndex = 47
        Label1.Text = "Wgt"
        '
        'Main_SurnameLabel
        '
        Main_SurnameLabel.AutoSize = True
        Main_SurnameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_SurnameLabel.ForeColor = System.Drawing.Color.Black
        Main_SurnameLabel.Location = New System.Drawing.Point(182, 77)
        Main_SurnameLabel.Name = "Main_SurnameLabel"
        Main_SurnameLabel.Size = New System.Drawing.Size(50, 14)
        Main_SurnameLabel.TabIndex = 40
        Main_SurnameLabel.Text = "Surname"
        '
        'Main_HairColorLabel
        '
        Main_HairColorLabel.AutoSize = True
        Main_HairColorLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_HairColorLabel.ForeColor = System.Drawing.Color.Black
        Main_HairColorLabel.Location = New System.Drawing.Point(174, 208)
        Main_HairColorLabel.Name = "Main_HairColorLabel"
        Main_HairColorLabel.Size = New System.Drawing.Size(54, 14)
        Main_HairColorLabel.TabIndex = 22
        Main_HairColorLabel.Text = "Hair Color"
        '
        'Main_EyeColorLabel
        '
        Main_EyeColorLabel.AutoSize = True
        Main_EyeColorLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_EyeColorLabel.ForeColor = System.Drawing.Color.Black
        Main_EyeColorLabel.Location = New System.Drawing.Point(2, 208)
        Main_EyeColorLabel.Name = "Main_EyeColorLabel"
        Main_EyeColorLabel.Size = New System.Drawing.Size(53, 14)
        Main_EyeColorLabel.TabIndex = 20
        Main_EyeColorLabel.Text = "Eye Color"
        '
        'Main_LastNameLabel
        '
        Main_LastNameLabel.AutoSize = True
        Main_LastNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_LastNameLabel.ForeColor = System.Drawing.Color.Black
        Main_LastNameLabel.Location = New System.Drawing.Point(27, 25)
        Main_LastNameLabel.Name = "Main_LastNameLabel"
        Main_LastNameLabel.Size = New System.Drawing.Size(28, 14)
        Main_LastNameLabel.TabIndex = 2
        Main_LastNameLabel.Text = "Last"
        '
        'Main_HgtLabel
        '
        Main_HgtLabel.AutoSize = True
        Main_HgtLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_HgtLabel.ForeColor = System.Drawing.Color.Black
        Main_HgtLabel.Location = New System.Drawing.Point(32, 182)
        Main_HgtLabel.Name = "Main_HgtLabel"
        Main_HgtLabel.Size = New System.Drawing.Size(23, 14)
        Main_HgtLabel.TabIndex = 16
        Main_HgtLabel.Text = "Hgt"
        '
        'Main_FirstNameLabel
        '
        Main_FirstNameLabel.AutoSize = True
        Main_FirstNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_FirstNameLabel.ForeColor = System.Drawing.Color.Black
        Main_FirstNameLabel.Location = New System.Drawing.Point(27, 51)
        Main_FirstNameLabel.Name = "Main_FirstNameLabel"
        Main_FirstNameLabel.Size = New System.Drawing.Size(28, 14)
        Main_FirstNameLabel.TabIndex = 4
        Main_FirstNameLabel.Text = "First"
        '
        'Main_GenderLabel
        '
        Main_GenderLabel.AutoSize = True
        Main_GenderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_GenderLabel.ForeColor = System.Drawing.Color.Black
        Main_GenderLabel.Location = New System.Drawing.Point(12, 155)
        Main_GenderLabel.Name = "Main_GenderLabel"
        Main_GenderLabel.Size = New System.Drawing.Size(43, 14)
        Main_GenderLabel.TabIndex = 12
        Main_GenderLabel.Text = "Gender"
        '
        'Main_MiddleNameLabel
        '
        Main_MiddleNameLabel.AutoSize = True
        Main_MiddleNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_MiddleNameLabel.ForeColor = System.Drawing.Color.Black
        Main_MiddleNameLabel.Location = New System.Drawing.Point(18, 77)
        Main_MiddleNameLabel.Name = "Main_MiddleNameLabel"
        Main_MiddleNameLabel.Size = New System.Drawing.Size(37, 14)
        Main_MiddleNameLabel.TabIndex = 6
        Main_MiddleNameLabel.Text = "Middle"
        '
        'Main_SSNLabel
        '
        Main_SSNLabel.AutoSize = True
        Main_SSNLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_SSNLabel.ForeColor = System.Drawing.Color.Black
        Main_SSNLabel.Location = New System.Drawing.Point(27, 129)
        Main_SSNLabel.Name = "Main_SSNLabel"
        Main_SSNLabel.Size = New System.Drawing.Size(28, 14)
        Main_SSNLabel.TabIndex = 10
        Main_SSNLabel.Text = "SSN"
        '
        'Main_DOBLabel
        '
        Main_DOBLabel.AutoSize = True
        Main_DOBLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Main_DOBLabel.ForeColor = System.Drawing.Color.Black
        Main_DOBLabel.Location = New System.Drawing.Point(26, 103)
        Main_DOBLabel.Name = "Main_DOBLabel"
        Main_DOBLabel.Size = New System.Drawing.Size(29, 14)
        Main_DOBLabel.TabIndex = 8
        Main_DOBLabel.Text = "DOB"
        '
        'NameTableBindingSource
        '
        Me.NameTableBindingSource.DataMember = "NameTable"
        Me.NameTableBindingSource.DataSource = Me.DsTngReport
        '
        'DsTngReport
        '
        Me.DsTngReport.DataSetName = "DsTngReport"
        Me.DsTngReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TblMainDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnExit)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnAccept)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ReportViewer1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(707, 446)
        Me.SplitContainer1.SplitterDistance = 364
        Me.SplitContainer1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(0, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(364, 418)
        Me.Panel2.TabIndex = 54
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(12, 399)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(343, 45)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "This form is where all names are entered and stored for use throughout CYDERIA 200" & _
            "6. Names entered here will be accessible by other Contoso Labs software la" & _
            "ter."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(12, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(292, 14)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Names already stored in the LE NameBase database"
        '
        'TblMainDataGridView
        '
        Me.TblMainDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblMainDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblMainDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.TblMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn1})
        Me.TblMainDataGridView.DataSource = Me.TblMainBindingSource
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblMainDataGridView.DefaultCellStyle = DataGridViewCellStyle18
        Me.TblMainDataGridView.Location = New System.Drawing.Point(12, 151)
        Me.TblMainDataGridView.Name = "TblMainDataGridView"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblMainDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.TblMainDataGridView.Size = New System.Drawing.Size(343, 244)
        Me.TblMainDataGridView.TabIndex = 13
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Main_LastName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Last"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Main_FirstName"
        Me.DataGridViewTextBoxColumn3.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "First"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Main_MiddleName"
        Me.DataGridViewTextBoxColumn4.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Middle"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Main_DOB"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DOB"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Main_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Main_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'TblMainBindingSource
        '
        Me.TblMainBindingSource.DataMember = "tblMain"
        Me.TblMainBindingSource.DataSource = Me.DsNameBase
        '
        'DsNameBase
        '
        Me.DsNameBase.DataSetName = "DsNameBase"
        Me.DsNameBase.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Blue
        Me.btnExit.Location = New System.Drawing.Point(243, 84)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(112, 29)
        Me.btnExit.TabIndex = 11
        Me.btnExit.Text = "Close/ No Insert"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAccept
        '
        Me.btnAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.ForeColor = System.Drawing.Color.Blue
        Me.btnAccept.Image = CType(resources.GetObject("btnAccept.Image"), System.Drawing.Image)
        Me.btnAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.Location = New System.Drawing.Point(243, 50)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(112, 29)
        Me.btnAccept.TabIndex = 3
        Me.btnAccept.Text = "Insert Subject"
        Me.btnAccept.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.btnViewAll)
        Me.GroupBox1.Controls.Add(Me.txtNameSelect)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 89)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Enter Last Name to fill Names list"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(164, 22)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(55, 59)
        Me.GroupBox4.TabIndex = 55
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "By"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(6, 37)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "First"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Last"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Blue
        Me.btnSearch.Location = New System.Drawing.Point(124, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(34, 29)
        Me.btnSearch.TabIndex = 54
        Me.btnSearch.Text = "Go!"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnViewAll
        '
        Me.btnViewAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewAll.ForeColor = System.Drawing.Color.Blue
        Me.btnViewAll.Location = New System.Drawing.Point(6, 50)
        Me.btnViewAll.Name = "btnViewAll"
        Me.btnViewAll.Size = New System.Drawing.Size(152, 29)
        Me.btnViewAll.TabIndex = 4
        Me.btnViewAll.Text = "Show All Names"
        Me.btnViewAll.UseVisualStyleBackColor = True
        '
        'txtNameSelect
        '
        Me.txtNameSelect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameSelect.ForeColor = System.Drawing.Color.RoyalBlue
        Me.txtNameSelect.Location = New System.Drawing.Point(6, 19)
        Me.txtNameSelect.Name = "txtNameSelect"
        Me.txtNameSelect.Size = New System.Drawing.Size(112, 22)
        Me.txtNameSelect.TabIndex = 0
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DsTngReport_NameTable"
        ReportDataSource1.Value = Me.NameTableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptNameReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 28)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(361, 415)
        Me.ReportViewer1.TabIndex = 53
        Me.ReportViewer1.Visible = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer2.Size = New System.Drawing.Size(339, 446)
        Me.SplitContainer2.SplitterDistance = 25
        Me.SplitContainer2.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(6, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 414)
        Me.Panel1.TabIndex = 51
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.btnPhotos)
        Me.GroupBox3.Controls.Add(Label4)
        Me.GroupBox3.Controls.Add(Me.txtAge)
        Me.GroupBox3.Controls.Add(Me.Main_LastNameTextBox)
        Me.GroupBox3.Controls.Add(Me.Main_HairColorComboBox)
        Me.GroupBox3.Controls.Add(Label2)
        Me.GroupBox3.Controls.Add(Label1)
        Me.GroupBox3.Controls.Add(Me.Main_SurnameTextBox)
        Me.GroupBox3.Controls.Add(Main_SurnameLabel)
        Me.GroupBox3.Controls.Add(Me.Main_EyeColorComboBox)
        Me.GroupBox3.Controls.Add(Me.Main_RaceComboBox)
        Me.GroupBox3.Controls.Add(Main_HairColorLabel)
        Me.GroupBox3.Controls.Add(Me.Main_GenderComboBox)
        Me.GroupBox3.Controls.Add(Main_EyeColorLabel)
        Me.GroupBox3.Controls.Add(Me.Main_DOBTextBox)
        Me.GroupBox3.Controls.Add(Me.Main_WgtTextBox)
        Me.GroupBox3.Controls.Add(Main_LastNameLabel)
        Me.GroupBox3.Controls.Add(Me.Main_HgtTextBox)
        Me.GroupBox3.Controls.Add(Main_HgtLabel)
        Me.GroupBox3.Controls.Add(Main_FirstNameLabel)
        Me.GroupBox3.Controls.Add(Main_GenderLabel)
        Me.GroupBox3.Controls.Add(Me.Main_FirstNameTextBox)
        Me.GroupBox3.Controls.Add(Me.Main_SSNTextBox)
        Me.GroupBox3.Controls.Add(Main_MiddleNameLabel)
        Me.GroupBox3.Controls.Add(Main_SSNLabel)
        Me.GroupBox3.Controls.Add(Me.Main_MiddleNameTextBox)
        Me.GroupBox3.Controls.Add(Main_DOBLabel)
        Me.GroupBox3.Controls.Add(Me.Main_IDTextBox)
        Me.GroupBox3.Controls.Add(Me.Main_NewTextBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(315, 235)
        Me.GroupBox3.TabIndex = 50
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Name Information"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(224, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 29)
        Me.Button1.TabIndex = 57
        Me.Button1.Text = "Var. ID's"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnPhotos
        '
        Me.btnPhotos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhotos.ForeColor = System.Drawing.Color.Blue
        Me.btnPhotos.Image = My.Resources.Resources.AttachmentHS
        Me.btnPhotos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPhotos.Location = New System.Drawing.Point(224, 11)
        Me.btnPhotos.Name = "btnPhotos"
        Me.btnPhotos.Size = New System.Drawing.Size(78, 29)
        Me.btnPhotos.TabIndex = 56
        Me.btnPhotos.Text = "Files"
        Me.btnPhotos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPhotos.UseVisualStyleBackColor = True
        '
        'txtAge
        '
        Me.txtAge.BackColor = System.Drawing.Color.White
        Me.txtAge.Enabled = False
        Me.txtAge.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAge.ForeColor = System.Drawing.Color.Black
        Me.txtAge.Location = New System.Drawing.Point(237, 99)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(65, 20)
        Me.txtAge.TabIndex = 52
        '
        'Main_LastNameTextBox
        '
        Me.Main_LastNameTextBox.BackColor = System.Drawing.Color.White
        Me.Main_LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_LastName", True))
        Me.Main_LastNameTextBox.Enabled = False
        Me.Main_LastNameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_LastNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_LastNameTextBox.Location = New System.Drawing.Point(73, 22)
        Me.Main_LastNameTextBox.MaxLength = 35
        Me.Main_LastNameTextBox.Name = "Main_LastNameTextBox"
        Me.Main_LastNameTextBox.Size = New System.Drawing.Size(145, 20)
        Me.Main_LastNameTextBox.TabIndex = 0
        '
        'Main_HairColorComboBox
        '
        Me.Main_HairColorComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Main_HairColorComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Main_HairColorComboBox.BackColor = System.Drawing.Color.White
        Me.Main_HairColorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_HairColor", True))
        Me.Main_HairColorComboBox.Enabled = False
        Me.Main_HairColorComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_HairColorComboBox.ForeColor = System.Drawing.Color.Black
        Me.Main_HairColorComboBox.FormattingEnabled = True
        Me.Main_HairColorComboBox.Items.AddRange(New Object() {"BLD", "BLK", "BLN", "BLU", "BRO", "GRN", "GRY", "ONG", "PLE", "PNK", "RED", "SDY", "WHI", "XXX"})
        Me.Main_HairColorComboBox.Location = New System.Drawing.Point(233, 205)
        Me.Main_HairColorComboBox.MaxDropDownItems = 15
        Me.Main_HairColorComboBox.MaxLength = 7
        Me.Main_HairColorComboBox.Name = "Main_HairColorComboBox"
        Me.Main_HairColorComboBox.Size = New System.Drawing.Size(69, 22)
        Me.Main_HairColorComboBox.TabIndex = 11
        '
        'Main_SurnameTextBox
        '
        Me.Main_SurnameTextBox.BackColor = System.Drawing.Color.White
        Me.Main_SurnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_Surname", True))
        Me.Main_SurnameTextBox.Enabled = False
        Me.Main_SurnameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_SurnameTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_SurnameTextBox.Location = New System.Drawing.Point(237, 74)
        Me.Main_SurnameTextBox.MaxLength = 10
        Me.Main_SurnameTextBox.Name = "Main_SurnameTextBox"
        Me.Main_SurnameTextBox.Size = New System.Drawing.Size(65, 20)
        Me.Main_SurnameTextBox.TabIndex = 3
        '
        'Main_EyeColorComboBox
        '
        Me.Main_EyeColorComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Main_EyeColorComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Main_EyeColorComboBox.BackColor = System.Drawing.Color.White
        Me.Main_EyeColorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_EyeColor", True))
        Me.Main_EyeColorComboBox.Enabled = False
        Me.Main_EyeColorComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_EyeColorComboBox.ForeColor = System.Drawing.Color.Black
        Me.Main_EyeColorComboBox.FormattingEnabled = True
        Me.Main_EyeColorComboBox.Items.AddRange(New Object() {"BLK", "BLU", "BRO", "GRN", "GRY", "HAZ", "MAR", "MUL", "PNK", "XXX"})
        Me.Main_EyeColorComboBox.Location = New System.Drawing.Point(73, 205)
        Me.Main_EyeColorComboBox.MaxDropDownItems = 15
        Me.Main_EyeColorComboBox.MaxLength = 7
        Me.Main_EyeColorComboBox.Name = "Main_EyeColorComboBox"
        Me.Main_EyeColorComboBox.Size = New System.Drawing.Size(95, 22)
        Me.Main_EyeColorComboBox.TabIndex = 10
        '
        'Main_RaceComboBox
        '
        Me.Main_RaceComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Main_RaceComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Main_RaceComboBox.BackColor = System.Drawing.Color.White
        Me.Main_RaceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_Race", True))
        Me.Main_RaceComboBox.Enabled = False
        Me.Main_RaceComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_RaceComboBox.ForeColor = System.Drawing.Color.Black
        Me.Main_RaceComboBox.FormattingEnabled = True
        Me.Main_RaceComboBox.Items.AddRange(New Object() {"African American", "American Indian", "Asian", "Caucasian", "Hispanic"})
        Me.Main_RaceComboBox.Location = New System.Drawing.Point(181, 151)
        Me.Main_RaceComboBox.MaxLength = 20
        Me.Main_RaceComboBox.Name = "Main_RaceComboBox"
        Me.Main_RaceComboBox.Size = New System.Drawing.Size(121, 22)
        Me.Main_RaceComboBox.TabIndex = 7
        '
        'Main_GenderComboBox
        '
        Me.Main_GenderComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Main_GenderComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Main_GenderComboBox.BackColor = System.Drawing.Color.White
        Me.Main_GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_Gender", True))
        Me.Main_GenderComboBox.Enabled = False
        Me.Main_GenderComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_GenderComboBox.ForeColor = System.Drawing.Color.Black
        Me.Main_GenderComboBox.FormattingEnabled = True
        Me.Main_GenderComboBox.Items.AddRange(New Object() {"M", "F"})
        Me.Main_GenderComboBox.Location = New System.Drawing.Point(73, 152)
        Me.Main_GenderComboBox.MaxLength = 1
        Me.Main_GenderComboBox.Name = "Main_GenderComboBox"
        Me.Main_GenderComboBox.Size = New System.Drawing.Size(49, 22)
        Me.Main_GenderComboBox.TabIndex = 6
        '
        'Main_DOBTextBox
        '
        Me.Main_DOBTextBox.BackColor = System.Drawing.Color.White
        Me.Main_DOBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_DOB", True))
        Me.Main_DOBTextBox.Enabled = False
        Me.Main_DOBTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_DOBTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_DOBTextBox.Location = New System.Drawing.Point(73, 100)
        Me.Main_DOBTextBox.Name = "Main_DOBTextBox"
        Me.Main_DOBTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Main_DOBTextBox.TabIndex = 4
        '
        'Main_WgtTextBox
        '
        Me.Main_WgtTextBox.BackColor = System.Drawing.Color.White
        Me.Main_WgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_Wgt", True))
        Me.Main_WgtTextBox.Enabled = False
        Me.Main_WgtTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_WgtTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_WgtTextBox.Location = New System.Drawing.Point(208, 179)
        Me.Main_WgtTextBox.Name = "Main_WgtTextBox"
        Me.Main_WgtTextBox.Size = New System.Drawing.Size(94, 20)
        Me.Main_WgtTextBox.TabIndex = 9
        '
        'Main_HgtTextBox
        '
        Me.Main_HgtTextBox.BackColor = System.Drawing.Color.White
        Me.Main_HgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_Hgt", True))
        Me.Main_HgtTextBox.Enabled = False
        Me.Main_HgtTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_HgtTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_HgtTextBox.Location = New System.Drawing.Point(73, 179)
        Me.Main_HgtTextBox.Name = "Main_HgtTextBox"
        Me.Main_HgtTextBox.Size = New System.Drawing.Size(95, 20)
        Me.Main_HgtTextBox.TabIndex = 8
        '
        'Main_FirstNameTextBox
        '
        Me.Main_FirstNameTextBox.BackColor = System.Drawing.Color.White
        Me.Main_FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_FirstName", True))
        Me.Main_FirstNameTextBox.Enabled = False
        Me.Main_FirstNameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_FirstNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_FirstNameTextBox.Location = New System.Drawing.Point(73, 48)
        Me.Main_FirstNameTextBox.MaxLength = 35
        Me.Main_FirstNameTextBox.Name = "Main_FirstNameTextBox"
        Me.Main_FirstNameTextBox.Size = New System.Drawing.Size(145, 20)
        Me.Main_FirstNameTextBox.TabIndex = 1
        '
        'Main_SSNTextBox
        '
        Me.Main_SSNTextBox.BackColor = System.Drawing.Color.White
        Me.Main_SSNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_SSN", True))
        Me.Main_SSNTextBox.Enabled = False
        Me.Main_SSNTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_SSNTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_SSNTextBox.Location = New System.Drawing.Point(73, 126)
        Me.Main_SSNTextBox.MaxLength = 11
        Me.Main_SSNTextBox.Name = "Main_SSNTextBox"
        Me.Main_SSNTextBox.Size = New System.Drawing.Size(229, 20)
        Me.Main_SSNTextBox.TabIndex = 5
        '
        'Main_MiddleNameTextBox
        '
        Me.Main_MiddleNameTextBox.BackColor = System.Drawing.Color.White
        Me.Main_MiddleNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_MiddleName", True))
        Me.Main_MiddleNameTextBox.Enabled = False
        Me.Main_MiddleNameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_MiddleNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.Main_MiddleNameTextBox.Location = New System.Drawing.Point(73, 74)
        Me.Main_MiddleNameTextBox.MaxLength = 35
        Me.Main_MiddleNameTextBox.Name = "Main_MiddleNameTextBox"
        Me.Main_MiddleNameTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Main_MiddleNameTextBox.TabIndex = 2
        '
        'Main_IDTextBox
        '
        Me.Main_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_ID", True))
        Me.Main_IDTextBox.Enabled = False
        Me.Main_IDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_IDTextBox.Location = New System.Drawing.Point(208, 22)
        Me.Main_IDTextBox.Name = "Main_IDTextBox"
        Me.Main_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Main_IDTextBox.TabIndex = 1
        Me.Main_IDTextBox.TabStop = False
        '
        'Main_NewTextBox
        '
        Me.Main_NewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainBindingSource, "Main_New", True))
        Me.Main_NewTextBox.Enabled = False
        Me.Main_NewTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_NewTextBox.Location = New System.Drawing.Point(192, 22)
        Me.Main_NewTextBox.Name = "Main_NewTextBox"
        Me.Main_NewTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Main_NewTextBox.TabIndex = 37
        Me.Main_NewTextBox.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.btnFillStates)
        Me.GroupBox2.Controls.Add(Me.Address_Address1TextBox)
        Me.GroupBox2.Controls.Add(Me.Address_ZipTextBox)
        Me.GroupBox2.Controls.Add(Me.Address_CityComboBox)
        Me.GroupBox2.Controls.Add(Me.Address_TypeTextBox)
        Me.GroupBox2.Controls.Add(Me.Address_IDTextBox)
        Me.GroupBox2.Controls.Add(Me.CityLookup)
        Me.GroupBox2.Controls.Add(Me.Main_IDTextBox1)
        Me.GroupBox2.Controls.Add(Me.btnDeleteAddress)
        Me.GroupBox2.Controls.Add(Me.Address_StampTextBox)
        Me.GroupBox2.Controls.Add(Me.btnAddAddress)
        Me.GroupBox2.Controls.Add(Address_ZipLabel)
        Me.GroupBox2.Controls.Add(Me.Address_StateComboBox)
        Me.GroupBox2.Controls.Add(Address_StateLabel)
        Me.GroupBox2.Controls.Add(Address_Address1Label)
        Me.GroupBox2.Controls.Add(Address_CityLabel)
        Me.GroupBox2.Controls.Add(Me.Address_Address2TextBox)
        Me.GroupBox2.Controls.Add(Address_Address2Label)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 253)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(321, 149)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Address Information"
        '
        'btnFillStates
        '
        Me.btnFillStates.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFillStates.Location = New System.Drawing.Point(147, 123)
        Me.btnFillStates.Name = "btnFillStates"
        Me.btnFillStates.Size = New System.Drawing.Size(26, 22)
        Me.btnFillStates.TabIndex = 60
        Me.btnFillStates.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnFillStates, "Select from a list of international states including Mexico and Canada.")
        Me.btnFillStates.UseVisualStyleBackColor = True
        '
        'Address_Address1TextBox
        '
        Me.Address_Address1TextBox.BackColor = System.Drawing.Color.White
        Me.Address_Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_Address1", True))
        Me.Address_Address1TextBox.Enabled = False
        Me.Address_Address1TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_Address1TextBox.ForeColor = System.Drawing.Color.Black
        Me.Address_Address1TextBox.Location = New System.Drawing.Point(79, 45)
        Me.Address_Address1TextBox.MaxLength = 100
        Me.Address_Address1TextBox.Name = "Address_Address1TextBox"
        Me.Address_Address1TextBox.Size = New System.Drawing.Size(229, 20)
        Me.Address_Address1TextBox.TabIndex = 1
        '
        'AddressBindingSource
        '
        Me.AddressBindingSource.DataMember = "tblMainAddress"
        Me.AddressBindingSource.DataSource = Me.TblMainBindingSource
        '
        'Address_ZipTextBox
        '
        Me.Address_ZipTextBox.BackColor = System.Drawing.Color.White
        Me.Address_ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_Zip", True))
        Me.Address_ZipTextBox.Enabled = False
        Me.Address_ZipTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_ZipTextBox.ForeColor = System.Drawing.Color.Black
        Me.Address_ZipTextBox.Location = New System.Drawing.Point(220, 126)
        Me.Address_ZipTextBox.MaxLength = 10
        Me.Address_ZipTextBox.Name = "Address_ZipTextBox"
        Me.Address_ZipTextBox.Size = New System.Drawing.Size(88, 20)
        Me.Address_ZipTextBox.TabIndex = 5
        '
        'Address_CityComboBox
        '
        Me.Address_CityComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Address_CityComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Address_CityComboBox.BackColor = System.Drawing.Color.White
        Me.Address_CityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_City", True))
        Me.Address_CityComboBox.Enabled = False
        Me.Address_CityComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_CityComboBox.ForeColor = System.Drawing.Color.Black
        Me.Address_CityComboBox.FormattingEnabled = True
        Me.Address_CityComboBox.Location = New System.Drawing.Point(79, 96)
        Me.Address_CityComboBox.MaxDropDownItems = 15
        Me.Address_CityComboBox.MaxLength = 35
        Me.Address_CityComboBox.Name = "Address_CityComboBox"
        Me.Address_CityComboBox.Size = New System.Drawing.Size(229, 22)
        Me.Address_CityComboBox.TabIndex = 3
        '
        'Address_TypeTextBox
        '
        Me.Address_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_Type", True))
        Me.Address_TypeTextBox.Enabled = False
        Me.Address_TypeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_TypeTextBox.Location = New System.Drawing.Point(259, 45)
        Me.Address_TypeTextBox.Name = "Address_TypeTextBox"
        Me.Address_TypeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Address_TypeTextBox.TabIndex = 24
        Me.Address_TypeTextBox.TabStop = False
        '
        'Address_IDTextBox
        '
        Me.Address_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_ID", True))
        Me.Address_IDTextBox.Enabled = False
        Me.Address_IDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_IDTextBox.Location = New System.Drawing.Point(95, 45)
        Me.Address_IDTextBox.Name = "Address_IDTextBox"
        Me.Address_IDTextBox.Size = New System.Drawing.Size(13, 20)
        Me.Address_IDTextBox.TabIndex = 1
        Me.Address_IDTextBox.TabStop = False
        '
        'CityLookup
        '
        Me.CityLookup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLookup.ForeColor = System.Drawing.Color.RoyalBlue
        Me.CityLookup.Image = CType(resources.GetObject("CityLookup.Image"), System.Drawing.Image)
        Me.CityLookup.Location = New System.Drawing.Point(6, 93)
        Me.CityLookup.Name = "CityLookup"
        Me.CityLookup.Size = New System.Drawing.Size(31, 29)
        Me.CityLookup.TabIndex = 27
        Me.CityLookup.UseVisualStyleBackColor = True
        '
        'Main_IDTextBox1
        '
        Me.Main_IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Main_ID", True))
        Me.Main_IDTextBox1.Enabled = False
        Me.Main_IDTextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_IDTextBox1.Location = New System.Drawing.Point(234, 45)
        Me.Main_IDTextBox1.Name = "Main_IDTextBox1"
        Me.Main_IDTextBox1.Size = New System.Drawing.Size(10, 20)
        Me.Main_IDTextBox1.TabIndex = 19
        Me.Main_IDTextBox1.TabStop = False
        '
        'btnDeleteAddress
        '
        Me.btnDeleteAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAddress.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteAddress.Image = CType(resources.GetObject("btnDeleteAddress.Image"), System.Drawing.Image)
        Me.btnDeleteAddress.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteAddress.Location = New System.Drawing.Point(191, 15)
        Me.btnDeleteAddress.Name = "btnDeleteAddress"
        Me.btnDeleteAddress.Size = New System.Drawing.Size(117, 29)
        Me.btnDeleteAddress.TabIndex = 26
        Me.btnDeleteAddress.TabStop = False
        Me.btnDeleteAddress.Text = "Delete Address"
        Me.btnDeleteAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDeleteAddress.UseVisualStyleBackColor = True
        '
        'Address_StampTextBox
        '
        Me.Address_StampTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_Stamp", True))
        Me.Address_StampTextBox.Enabled = False
        Me.Address_StampTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_StampTextBox.Location = New System.Drawing.Point(243, 45)
        Me.Address_StampTextBox.Name = "Address_StampTextBox"
        Me.Address_StampTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Address_StampTextBox.TabIndex = 15
        Me.Address_StampTextBox.TabStop = False
        '
        'btnAddAddress
        '
        Me.btnAddAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAddress.ForeColor = System.Drawing.Color.Blue
        Me.btnAddAddress.Image = CType(resources.GetObject("btnAddAddress.Image"), System.Drawing.Image)
        Me.btnAddAddress.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddAddress.Location = New System.Drawing.Point(79, 15)
        Me.btnAddAddress.Name = "btnAddAddress"
        Me.btnAddAddress.Size = New System.Drawing.Size(104, 29)
        Me.btnAddAddress.TabIndex = 0
        Me.btnAddAddress.TabStop = False
        Me.btnAddAddress.Text = "Edit Address"
        Me.btnAddAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAddAddress.UseVisualStyleBackColor = True
        '
        'Address_StateComboBox
        '
        Me.Address_StateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Address_StateComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Address_StateComboBox.BackColor = System.Drawing.Color.White
        Me.Address_StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_State", True))
        Me.Address_StateComboBox.Enabled = False
        Me.Address_StateComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_StateComboBox.ForeColor = System.Drawing.Color.Black
        Me.Address_StateComboBox.FormattingEnabled = True
        Me.Address_StateComboBox.Location = New System.Drawing.Point(79, 124)
        Me.Address_StateComboBox.MaxDropDownItems = 15
        Me.Address_StateComboBox.MaxLength = 2
        Me.Address_StateComboBox.Name = "Address_StateComboBox"
        Me.Address_StateComboBox.Size = New System.Drawing.Size(66, 22)
        Me.Address_StateComboBox.TabIndex = 4
        '
        'Address_Address2TextBox
        '
        Me.Address_Address2TextBox.BackColor = System.Drawing.Color.White
        Me.Address_Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "Address_Address2", True))
        Me.Address_Address2TextBox.Enabled = False
        Me.Address_Address2TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_Address2TextBox.ForeColor = System.Drawing.Color.Black
        Me.Address_Address2TextBox.Location = New System.Drawing.Point(79, 71)
        Me.Address_Address2TextBox.MaxLength = 100
        Me.Address_Address2TextBox.Name = "Address_Address2TextBox"
        Me.Address_Address2TextBox.Size = New System.Drawing.Size(229, 20)
        Me.Address_Address2TextBox.TabIndex = 2
        '
        'TblMainBindingNavigator
        '
        Me.TblMainBindingNavigator.AddNewItem = Nothing
        Me.TblMainBindingNavigator.BindingSource = Me.TblMainBindingSource
        Me.TblMainBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblMainBindingNavigator.DeleteItem = Nothing
        Me.TblMainBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddName, Me.BindingNavigatorSeparator2, Me.TblMainBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDeleteName, Me.BindingNavigatorSeparator, Me.btnEditName, Me.btnNameReport})
        Me.TblMainBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblMainBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblMainBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblMainBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblMainBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblMainBindingNavigator.Name = "TblMainBindingNavigator"
        Me.TblMainBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblMainBindingNavigator.Size = New System.Drawing.Size(707, 25)
        Me.TblMainBindingNavigator.TabIndex = 1
        Me.TblMainBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnClose.Text = "Clos&e"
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
        'btnAddName
        '
        Me.btnAddName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddName.ForeColor = System.Drawing.Color.Blue
        Me.btnAddName.Image = CType(resources.GetObject("btnAddName.Image"), System.Drawing.Image)
        Me.btnAddName.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddName.Name = "btnAddName"
        Me.btnAddName.Size = New System.Drawing.Size(113, 22)
        Me.btnAddName.Text = "Add New Name"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblMainBindingNavigatorSaveItem
        '
        Me.TblMainBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblMainBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.TblMainBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblMainBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblMainBindingNavigatorSaveItem.Name = "TblMainBindingNavigatorSaveItem"
        Me.TblMainBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.TblMainBindingNavigatorSaveItem.Text = "Save"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteName
        '
        Me.btnDeleteName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteName.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteName.Image = CType(resources.GetObject("btnDeleteName.Image"), System.Drawing.Image)
        Me.btnDeleteName.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteName.Name = "btnDeleteName"
        Me.btnDeleteName.Size = New System.Drawing.Size(63, 22)
        Me.btnDeleteName.Text = "Delete"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnEditName
        '
        Me.btnEditName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditName.ForeColor = System.Drawing.Color.Blue
        Me.btnEditName.Image = CType(resources.GetObject("btnEditName.Image"), System.Drawing.Image)
        Me.btnEditName.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditName.Name = "btnEditName"
        Me.btnEditName.Size = New System.Drawing.Size(85, 22)
        Me.btnEditName.Text = "Edit Name"
        '
        'btnNameReport
        '
        Me.btnNameReport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNameReport.ForeColor = System.Drawing.Color.Blue
        Me.btnNameReport.Image = CType(resources.GetObject("btnNameReport.Image"), System.Drawing.Image)
        Me.btnNameReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNameReport.Name = "btnNameReport"
        Me.btnNameReport.Size = New System.Drawing.Size(93, 22)
        Me.btnNameReport.Text = "View Report"
        '
        'NameTableTableAdapter
        '
        Me.NameTableTableAdapter.ClearBeforeFill = True
        '
        'TblMainTableAdapter
        '
        Me.TblMainTableAdapter.ClearBeforeFill = True
        '
        'AddressTableAdapter
        '
        Me.AddressTableAdapter.ClearBeforeFill = True
        '
        'Names
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(707, 446)
        Me.ControlBox = False
        Me.Controls.Add(Me.TblMainBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Names"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "LE NameBase- Name Entry and Lookup"
        CType(Me.NameTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TblMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNameBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMainBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblMainBindingNavigator.ResumeLayout(False)
        Me.TblMainBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DsNameBase As WELDEFEN.DsNameBase
    Friend WithEvents TblMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMainTableAdapter As WELDEFEN.DsNameBaseTableAdapters.tblMainTableAdapter
    Friend WithEvents TblMainBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblMainBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AddressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddressTableAdapter As WELDEFEN.DsNameBaseTableAdapters.AddressTableAdapter
    Friend WithEvents txtNameSelect As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAddName As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteName As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnViewAll As System.Windows.Forms.Button
    Friend WithEvents btnEditName As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents TblMainDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents NameTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTngReport As WELDEFEN.DsTngReport
    Friend WithEvents NameTableTableAdapter As WELDEFEN.DsTngReportTableAdapters.NameTableTableAdapter
    Friend WithEvents btnNameReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Main_LastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_HairColorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Main_SurnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_EyeColorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Main_RaceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Main_GenderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Main_DOBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_WgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_HgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_SSNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_MiddleNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Main_NewTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Address_Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_CityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Address_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityLookup As System.Windows.Forms.Button
    Friend WithEvents Main_IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteAddress As System.Windows.Forms.Button
    Friend WithEvents Address_StampTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAddAddress As System.Windows.Forms.Button
    Friend WithEvents Address_StateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Address_Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnPhotos As System.Windows.Forms.Button
    Friend WithEvents btnFillStates As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
