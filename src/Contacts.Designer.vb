<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Contacts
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
        Dim NAME_PersonsNameLabel As System.Windows.Forms.Label
        Dim NAME_TypeLabel As System.Windows.Forms.Label
        Dim NAME_Address1Label As System.Windows.Forms.Label
        Dim NAME_DateCreatedLabel As System.Windows.Forms.Label
        Dim NAME_PhoneNumLabel As System.Windows.Forms.Label
        Dim NAME_FaxLabel As System.Windows.Forms.Label
        Dim NAME_E_mailLabel As System.Windows.Forms.Label
        Dim NAME_URLLabel As System.Windows.Forms.Label
        Dim NAME_ContactNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Contacts))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TblNameListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.K9ExpenseDataSet = New WELDEFEN.K9ExpenseDataSet()
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TblNameListTableAdapter = New WELDEFEN.K9ExpenseDataSetTableAdapters.tblNameListTableAdapter()
        Me.TblNameListBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.TblNameListBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.NAME_IDTextBox = New System.Windows.Forms.TextBox()
        Me.NAME_PersonsNameTextBox = New System.Windows.Forms.TextBox()
        Me.NAME_Address1TextBox = New System.Windows.Forms.TextBox()
        Me.NAME_DateCreatedTextBox = New System.Windows.Forms.TextBox()
        Me.NAME_PhoneNumTextBox = New System.Windows.Forms.TextBox()
        Me.NAME_FaxTextBox = New System.Windows.Forms.TextBox()
        Me.NAME_E_mailTextBox = New System.Windows.Forms.TextBox()
        Me.NAME_URLTextBox = New System.Windows.Forms.TextBox()
        Me.NAME_ContactNameTextBox = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NAME_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ViewReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeFilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowAllContacts = New System.Windows.Forms.ToolStripMenuItem()
        Me.subShowAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.subByEntryType = New System.Windows.Forms.ToolStripMenuItem()
        Me.CboSelList = New System.Windows.Forms.ToolStripComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        NAME_PersonsNameLabel = New System.Windows.Forms.Label()
        NAME_TypeLabel = New System.Windows.Forms.Label()
        NAME_Address1Label = New System.Windows.Forms.Label()
        NAME_DateCreatedLabel = New System.Windows.Forms.Label()
        NAME_PhoneNumLabel = New System.Windows.Forms.Label()
        NAME_FaxLabel = New System.Windows.Forms.Label()
        NAME_E_mailLabel = New System.Windows.Forms.Label()
        NAME_URLLabel = New System.Windows.Forms.Label()
        NAME_ContactNameLabel = New System.Windows.Forms.Label()
        CType(Me.TblNameListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblNameListBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblNameListBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NAME_PersonsNameLabel
        '
        NAME_PersonsNameLabel.AutoSize = True
        NAME_PersonsNameLabel.Location = New System.Drawing.Point(3, 55)
        NAME_PersonsNameLabel.Name = "NAME_PersonsNameLabel"
        NAME_PersonsNameLabel.Size = New System.Drawing.Size(89, 14)
        NAME_PersonsNameLabel.TabIndex = 46
        NAME_PersonsNameLabel.Text = "Person/Company"
        NAME_PersonsNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NAME_TypeLabel
        '
        NAME_TypeLabel.AutoSize = True
        NAME_TypeLabel.Location = New System.Drawing.Point(33, 79)
        NAME_TypeLabel.Name = "NAME_TypeLabel"
        NAME_TypeLabel.Size = New System.Drawing.Size(59, 14)
        NAME_TypeLabel.TabIndex = 50
        NAME_TypeLabel.Text = "Entry Type"
        NAME_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NAME_Address1Label
        '
        NAME_Address1Label.AutoSize = True
        NAME_Address1Label.Location = New System.Drawing.Point(43, 107)
        NAME_Address1Label.Name = "NAME_Address1Label"
        NAME_Address1Label.Size = New System.Drawing.Size(49, 14)
        NAME_Address1Label.TabIndex = 52
        NAME_Address1Label.Text = "Address"
        NAME_Address1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NAME_DateCreatedLabel
        '
        NAME_DateCreatedLabel.AutoSize = True
        NAME_DateCreatedLabel.Location = New System.Drawing.Point(206, 27)
        NAME_DateCreatedLabel.Name = "NAME_DateCreatedLabel"
        NAME_DateCreatedLabel.Size = New System.Drawing.Size(45, 14)
        NAME_DateCreatedLabel.TabIndex = 54
        NAME_DateCreatedLabel.Text = "Created"
        '
        'NAME_PhoneNumLabel
        '
        NAME_PhoneNumLabel.AutoSize = True
        NAME_PhoneNumLabel.Location = New System.Drawing.Point(46, 199)
        NAME_PhoneNumLabel.Name = "NAME_PhoneNumLabel"
        NAME_PhoneNumLabel.Size = New System.Drawing.Size(46, 14)
        NAME_PhoneNumLabel.TabIndex = 58
        NAME_PhoneNumLabel.Text = "Phone #"
        NAME_PhoneNumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NAME_FaxLabel
        '
        NAME_FaxLabel.AutoSize = True
        NAME_FaxLabel.Location = New System.Drawing.Point(198, 199)
        NAME_FaxLabel.Name = "NAME_FaxLabel"
        NAME_FaxLabel.Size = New System.Drawing.Size(34, 14)
        NAME_FaxLabel.TabIndex = 60
        NAME_FaxLabel.Text = "Fax #"
        '
        'NAME_E_mailLabel
        '
        NAME_E_mailLabel.AutoSize = True
        NAME_E_mailLabel.Location = New System.Drawing.Point(57, 225)
        NAME_E_mailLabel.Name = "NAME_E_mailLabel"
        NAME_E_mailLabel.Size = New System.Drawing.Size(35, 14)
        NAME_E_mailLabel.TabIndex = 62
        NAME_E_mailLabel.Text = "E-mail"
        NAME_E_mailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NAME_URLLabel
        '
        NAME_URLLabel.AutoSize = True
        NAME_URLLabel.Location = New System.Drawing.Point(46, 251)
        NAME_URLLabel.Name = "NAME_URLLabel"
        NAME_URLLabel.Size = New System.Drawing.Size(46, 14)
        NAME_URLLabel.TabIndex = 64
        NAME_URLLabel.Text = "Website"
        NAME_URLLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NAME_ContactNameLabel
        '
        NAME_ContactNameLabel.AutoSize = True
        NAME_ContactNameLabel.Location = New System.Drawing.Point(18, 277)
        NAME_ContactNameLabel.Name = "NAME_ContactNameLabel"
        NAME_ContactNameLabel.Size = New System.Drawing.Size(74, 14)
        NAME_ContactNameLabel.TabIndex = 66
        NAME_ContactNameLabel.Text = "Contact Name"
        NAME_ContactNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TblNameListBindingSource
        '
        Me.TblNameListBindingSource.DataMember = "tblNameList"
        Me.TblNameListBindingSource.DataSource = Me.K9ExpenseDataSet
        '
        'K9ExpenseDataSet
        '
        Me.K9ExpenseDataSet.DataSetName = "K9ExpenseDataSet"
        Me.K9ExpenseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.TblNameListBindingSource
        Me.ListBox1.DisplayMember = "NAME_PersonsName"
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(390, 43)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(203, 244)
        Me.ListBox1.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.ListBox1, "Listing of contacts")
        Me.ListBox1.ValueMember = "NAME_PersonsName"
        '
        'TblNameListTableAdapter
        '
        Me.TblNameListTableAdapter.ClearBeforeFill = True
        '
        'TblNameListBindingNavigator
        '
        Me.TblNameListBindingNavigator.AddNewItem = Nothing
        Me.TblNameListBindingNavigator.BindingSource = Me.TblNameListBindingSource
        Me.TblNameListBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblNameListBindingNavigator.DeleteItem = Nothing
        Me.TblNameListBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.BindingNavigatorSeparator2, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAdd, Me.BindingNavigatorSeparator, Me.TblNameListBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDelete})
        Me.TblNameListBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.TblNameListBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblNameListBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblNameListBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblNameListBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblNameListBindingNavigator.Name = "TblNameListBindingNavigator"
        Me.TblNameListBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblNameListBindingNavigator.Size = New System.Drawing.Size(637, 25)
        Me.TblNameListBindingNavigator.TabIndex = 44
        Me.TblNameListBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.Blue
        Me.btnAdd.Image = My.Resources.Resources.Add_v21
        Me.btnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(93, 22)
        Me.btnAdd.Text = "Add Contact"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'TblNameListBindingNavigatorSaveItem
        '
        Me.TblNameListBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblNameListBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.TblNameListBindingNavigatorSaveItem.Image = My.Resources.Resources.Save_file
        Me.TblNameListBindingNavigatorSaveItem.Name = "TblNameListBindingNavigatorSaveItem"
        Me.TblNameListBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.TblNameListBindingNavigatorSaveItem.Text = "Save"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Blue
        Me.btnDelete.Image = My.Resources.Resources._Erase
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(108, 22)
        Me.btnDelete.Text = "Delete Contact"
        '
        'NAME_IDTextBox
        '
        Me.NAME_IDTextBox.BackColor = System.Drawing.Color.White
        Me.NAME_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_ID", True))
        Me.NAME_IDTextBox.Location = New System.Drawing.Point(294, 50)
        Me.NAME_IDTextBox.Name = "NAME_IDTextBox"
        Me.NAME_IDTextBox.ReadOnly = True
        Me.NAME_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.NAME_IDTextBox.TabIndex = 45
        Me.NAME_IDTextBox.TabStop = False
        '
        'NAME_PersonsNameTextBox
        '
        Me.NAME_PersonsNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_PersonsName", True))
        Me.NAME_PersonsNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NAME_PersonsNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_PersonsNameTextBox.Location = New System.Drawing.Point(98, 50)
        Me.NAME_PersonsNameTextBox.Name = "NAME_PersonsNameTextBox"
        Me.NAME_PersonsNameTextBox.Size = New System.Drawing.Size(268, 22)
        Me.NAME_PersonsNameTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.NAME_PersonsNameTextBox, "Primary contact name or business name")
        '
        'NAME_Address1TextBox
        '
        Me.NAME_Address1TextBox.AcceptsReturn = True
        Me.NAME_Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_Address1", True))
        Me.NAME_Address1TextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_Address1TextBox.Location = New System.Drawing.Point(98, 104)
        Me.NAME_Address1TextBox.Multiline = True
        Me.NAME_Address1TextBox.Name = "NAME_Address1TextBox"
        Me.NAME_Address1TextBox.Size = New System.Drawing.Size(268, 86)
        Me.NAME_Address1TextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.NAME_Address1TextBox, "Complete address")
        '
        'NAME_DateCreatedTextBox
        '
        Me.NAME_DateCreatedTextBox.BackColor = System.Drawing.Color.White
        Me.NAME_DateCreatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_DateCreated", True))
        Me.NAME_DateCreatedTextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_DateCreatedTextBox.Location = New System.Drawing.Point(271, 24)
        Me.NAME_DateCreatedTextBox.Name = "NAME_DateCreatedTextBox"
        Me.NAME_DateCreatedTextBox.ReadOnly = True
        Me.NAME_DateCreatedTextBox.Size = New System.Drawing.Size(95, 20)
        Me.NAME_DateCreatedTextBox.TabIndex = 0
        Me.NAME_DateCreatedTextBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NAME_DateCreatedTextBox, "Date contact was crested")
        '
        'NAME_PhoneNumTextBox
        '
        Me.NAME_PhoneNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_PhoneNum", True))
        Me.NAME_PhoneNumTextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_PhoneNumTextBox.Location = New System.Drawing.Point(98, 196)
        Me.NAME_PhoneNumTextBox.Name = "NAME_PhoneNumTextBox"
        Me.NAME_PhoneNumTextBox.Size = New System.Drawing.Size(99, 20)
        Me.NAME_PhoneNumTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.NAME_PhoneNumTextBox, "Primary phone #")
        '
        'NAME_FaxTextBox
        '
        Me.NAME_FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_Fax", True))
        Me.NAME_FaxTextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_FaxTextBox.Location = New System.Drawing.Point(245, 196)
        Me.NAME_FaxTextBox.Name = "NAME_FaxTextBox"
        Me.NAME_FaxTextBox.Size = New System.Drawing.Size(121, 20)
        Me.NAME_FaxTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.NAME_FaxTextBox, "Fax #")
        '
        'NAME_E_mailTextBox
        '
        Me.NAME_E_mailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_E-mail", True))
        Me.NAME_E_mailTextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_E_mailTextBox.Location = New System.Drawing.Point(98, 222)
        Me.NAME_E_mailTextBox.Name = "NAME_E_mailTextBox"
        Me.NAME_E_mailTextBox.Size = New System.Drawing.Size(268, 20)
        Me.NAME_E_mailTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.NAME_E_mailTextBox, "E-mail address")
        '
        'NAME_URLTextBox
        '
        Me.NAME_URLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_URL", True))
        Me.NAME_URLTextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_URLTextBox.Location = New System.Drawing.Point(98, 248)
        Me.NAME_URLTextBox.Name = "NAME_URLTextBox"
        Me.NAME_URLTextBox.Size = New System.Drawing.Size(268, 20)
        Me.NAME_URLTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.NAME_URLTextBox, "Website of company, agency or person")
        '
        'NAME_ContactNameTextBox
        '
        Me.NAME_ContactNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_ContactName", True))
        Me.NAME_ContactNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_ContactNameTextBox.Location = New System.Drawing.Point(98, 274)
        Me.NAME_ContactNameTextBox.Name = "NAME_ContactNameTextBox"
        Me.NAME_ContactNameTextBox.Size = New System.Drawing.Size(268, 20)
        Me.NAME_ContactNameTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.NAME_ContactNameTextBox, "Contact name if not listed above")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnInsert
        '
        Me.btnInsert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsert.ForeColor = System.Drawing.Color.Blue
        Me.btnInsert.Image = My.Resources.Resources.NavForward
        Me.btnInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInsert.Location = New System.Drawing.Point(88, 21)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(101, 23)
        Me.btnInsert.TabIndex = 9
        Me.btnInsert.Text = "Insert"
        Me.ToolTip1.SetToolTip(Me.btnInsert, "Insert selected name into the Expense form.")
        Me.btnInsert.UseVisualStyleBackColor = True
        Me.btnInsert.Visible = False
        '
        'NAME_TypeComboBox
        '
        Me.NAME_TypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NAME_TypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.NAME_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblNameListBindingSource, "NAME_Type", True))
        Me.NAME_TypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.NAME_TypeComboBox.FormattingEnabled = True
        Me.NAME_TypeComboBox.Location = New System.Drawing.Point(98, 76)
        Me.NAME_TypeComboBox.Name = "NAME_TypeComboBox"
        Me.NAME_TypeComboBox.Size = New System.Drawing.Size(268, 22)
        Me.NAME_TypeComboBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.NAME_TypeComboBox, "Entry type (ie. Equipment vendor, Police officer, etc)")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(390, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 15)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "Listing of Contacts"
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "K9ExpenseDataSet_tblNameList"
        ReportDataSource1.Value = Me.TblNameListBindingSource
        ReportDataSource2.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource2.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptContacts.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 52)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(75, 57)
        Me.ReportViewer1.TabIndex = 110
        Me.ReportViewer1.Visible = False
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewReportToolStripMenuItem, Me.ChangeFilterToolStripMenuItem, Me.CboSelList})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(637, 24)
        Me.MenuStrip1.TabIndex = 111
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ViewReportToolStripMenuItem
        '
        Me.ViewReportToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ViewReportToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReportToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ViewReportToolStripMenuItem.Image = My.Resources.Resources.Preview
        Me.ViewReportToolStripMenuItem.Name = "ViewReportToolStripMenuItem"
        Me.ViewReportToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.ViewReportToolStripMenuItem.Text = "View Report"
        '
        'ChangeFilterToolStripMenuItem
        '
        Me.ChangeFilterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowAllContacts, Me.subByEntryType})
        Me.ChangeFilterToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeFilterToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ChangeFilterToolStripMenuItem.Image = My.Resources.Resources.Search_v2
        Me.ChangeFilterToolStripMenuItem.Name = "ChangeFilterToolStripMenuItem"
        Me.ChangeFilterToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.ChangeFilterToolStripMenuItem.Text = "&Show Me..."
        '
        'mnuShowAllContacts
        '
        Me.mnuShowAllContacts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subShowAll})
        Me.mnuShowAllContacts.Name = "mnuShowAllContacts"
        Me.mnuShowAllContacts.Size = New System.Drawing.Size(155, 22)
        Me.mnuShowAllContacts.Text = "Show All..."
        '
        'subShowAll
        '
        Me.subShowAll.Name = "subShowAll"
        Me.subShowAll.Size = New System.Drawing.Size(180, 22)
        Me.subShowAll.Text = "Show All Records"
        '
        'subByEntryType
        '
        Me.subByEntryType.Name = "subByEntryType"
        Me.subByEntryType.Size = New System.Drawing.Size(155, 22)
        Me.subByEntryType.Text = "By Entry Type"
        '
        'CboSelList
        '
        Me.CboSelList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboSelList.ForeColor = System.Drawing.Color.Blue
        Me.CboSelList.MaxDropDownItems = 15
        Me.CboSelList.Name = "CboSelList"
        Me.CboSelList.Size = New System.Drawing.Size(121, 22)
        Me.CboSelList.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(NAME_PersonsNameLabel)
        Me.GroupBox1.Controls.Add(Me.NAME_TypeComboBox)
        Me.GroupBox1.Controls.Add(NAME_TypeLabel)
        Me.GroupBox1.Controls.Add(NAME_Address1Label)
        Me.GroupBox1.Controls.Add(Me.NAME_Address1TextBox)
        Me.GroupBox1.Controls.Add(NAME_PhoneNumLabel)
        Me.GroupBox1.Controls.Add(Me.btnInsert)
        Me.GroupBox1.Controls.Add(NAME_E_mailLabel)
        Me.GroupBox1.Controls.Add(NAME_URLLabel)
        Me.GroupBox1.Controls.Add(Me.NAME_ContactNameTextBox)
        Me.GroupBox1.Controls.Add(NAME_ContactNameLabel)
        Me.GroupBox1.Controls.Add(Me.NAME_PersonsNameTextBox)
        Me.GroupBox1.Controls.Add(Me.NAME_URLTextBox)
        Me.GroupBox1.Controls.Add(Me.NAME_E_mailTextBox)
        Me.GroupBox1.Controls.Add(Me.NAME_FaxTextBox)
        Me.GroupBox1.Controls.Add(NAME_FaxLabel)
        Me.GroupBox1.Controls.Add(NAME_DateCreatedLabel)
        Me.GroupBox1.Controls.Add(Me.NAME_PhoneNumTextBox)
        Me.GroupBox1.Controls.Add(Me.NAME_DateCreatedTextBox)
        Me.GroupBox1.Controls.Add(Me.NAME_IDTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(607, 300)
        Me.GroupBox1.TabIndex = 112
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Contacts Information"
        '
        'Contacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(637, 362)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TblNameListBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Contacts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contacts List"
        CType(Me.TblNameListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblNameListBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblNameListBindingNavigator.ResumeLayout(False)
        Me.TblNameListBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents K9ExpenseDataSet As WELDEFEN.K9ExpenseDataSet
    Friend WithEvents TblNameListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblNameListTableAdapter As WELDEFEN.K9ExpenseDataSetTableAdapters.tblNameListTableAdapter
    Friend WithEvents TblNameListBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblNameListBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents NAME_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_PersonsNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_DateCreatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_PhoneNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_E_mailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_URLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAME_ContactNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NAME_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents AgencyInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents AgencyInfoTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeFilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowAllContacts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subShowAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subByEntryType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CboSelList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
