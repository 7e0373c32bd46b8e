<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CertForm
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
        Dim Cert_ForLabel As System.Windows.Forms.Label
        Dim Cert_OrgLabel As System.Windows.Forms.Label
        Dim Cert_LocLabel As System.Windows.Forms.Label
        Dim Cert_TeamLabel As System.Windows.Forms.Label
        Dim Cert_K9nameLabel As System.Windows.Forms.Label
        Dim Cert_HandlerLabel As System.Windows.Forms.Label
        Dim Cert_DateLabel As System.Windows.Forms.Label
        Dim Cert_ExpLabel As System.Windows.Forms.Label
        Dim Cert_StatusLabel As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.CertsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CerttypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CertsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.certsTableAdapter()
        Me.CerttypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.certtypesTableAdapter()
        Me.CertsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAddCert = New System.Windows.Forms.ToolStripButton()
        Me.CertsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.CertsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Cert_ForLabel = New System.Windows.Forms.Label()
        Me.Cert_ForTextBox = New System.Windows.Forms.TextBox()
        Cert_OrgLabel = New System.Windows.Forms.Label()
        Me.Cert_OrgTextBox = New System.Windows.Forms.TextBox()
        Cert_LocLabel = New System.Windows.Forms.Label()
        Me.Cert_LocTextBox = New System.Windows.Forms.TextBox()
        Cert_TeamLabel = New System.Windows.Forms.Label()
        Me.Cert_TeamTextBox = New System.Windows.Forms.TextBox()
        Cert_K9nameLabel = New System.Windows.Forms.Label()
        Me.Cert_K9nameTextBox = New System.Windows.Forms.TextBox()
        Cert_HandlerLabel = New System.Windows.Forms.Label()
        Me.Cert_HandlerTextBox = New System.Windows.Forms.TextBox()
        Cert_DateLabel = New System.Windows.Forms.Label()
        Me.Cert_DateTextBox = New System.Windows.Forms.TextBox()
        Cert_ExpLabel = New System.Windows.Forms.Label()
        Me.Cert_ExpTextBox = New System.Windows.Forms.TextBox()
        Cert_StatusLabel = New System.Windows.Forms.Label()
        Me.Cert_StatusTextBox = New System.Windows.Forms.TextBox()
        Me.Cert_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CerttypesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1.SuspendLayout()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CertsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CerttypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CertsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CertsBindingNavigator.SuspendLayout()
        CType(Me.CertsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CerttypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.CertsDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_ForLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_ForTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_OrgLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_OrgTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_LocLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_LocTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_TeamLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_TeamTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_K9nameLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_K9nameTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_HandlerLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_HandlerTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_DateLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_DateTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_ExpLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_ExpTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Cert_StatusLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_StatusTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cert_IDTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CerttypesDataGridView)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Size = New System.Drawing.Size(700, 461)
        Me.SplitContainer1.SplitterDistance = 200
        Me.SplitContainer1.TabIndex = 1
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CertsBindingSource
        '
        Me.CertsBindingSource.DataMember = "certs"
        Me.CertsBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'CerttypesBindingSource
        '
        Me.CerttypesBindingSource.DataMember = "certtypes"
        Me.CerttypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'CertsTableAdapter
        '
        Me.CertsTableAdapter.ClearBeforeFill = True
        '
        'CerttypesTableAdapter
        '
        Me.CerttypesTableAdapter.ClearBeforeFill = True
        '
        'CertsBindingNavigator
        '
        Me.CertsBindingNavigator.AddNewItem = Nothing
        Me.CertsBindingNavigator.BindingSource = Me.CertsBindingSource
        Me.CertsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CertsBindingNavigator.DeleteItem = Nothing
        Me.CertsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.btnAddCert, Me.CertsBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDelete})
        Me.CertsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CertsBindingNavigator.MoveFirstItem = Nothing
        Me.CertsBindingNavigator.MoveLastItem = Nothing
        Me.CertsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CertsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CertsBindingNavigator.Name = "CertsBindingNavigator"
        Me.CertsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CertsBindingNavigator.Size = New System.Drawing.Size(700, 25)
        Me.CertsBindingNavigator.TabIndex = 0
        Me.CertsBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.NavForward
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.NavBack
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnAddCert
        '
        Me.btnAddCert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCert.ForeColor = System.Drawing.Color.Blue
        Me.btnAddCert.Image = My.Resources.Resources.AddRec2
        Me.btnAddCert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddCert.Name = "btnAddCert"
        Me.btnAddCert.Text = "Add New Certification"
        '
        'CertsBindingNavigatorSaveItem
        '
        Me.CertsBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CertsBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.CertsBindingNavigatorSaveItem.Image = My.Resources.Resources.saveHS
        Me.CertsBindingNavigatorSaveItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CertsBindingNavigatorSaveItem.Name = "CertsBindingNavigatorSaveItem"
        Me.CertsBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.btnDelete.Image = My.Resources.Resources.DeleteHS
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Text = "Delete"
        '
        'CertsDataGridView
        '
        Me.CertsDataGridView.AllowUserToAddRows = False
        Me.CertsDataGridView.AutoGenerateColumns = False
        Me.CertsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.CertsDataGridView.DataSource = Me.CertsBindingSource
        Me.CertsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CertsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CertsDataGridView.Name = "CertsDataGridView"
        Me.CertsDataGridView.Size = New System.Drawing.Size(700, 200)
        Me.CertsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Cert_K9name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "K-9"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Cert_Handler"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Handler"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cert_For"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Certified For"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Cert_Org"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Organization"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Cert_Date"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Cert_Exp"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Expires"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Cert_Status"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Cert_ID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Cert_ID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'Cert_ForLabel
        '
        Cert_ForLabel.AutoSize = True
        Cert_ForLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_ForLabel.Location = New System.Drawing.Point(10, 18)
        Cert_ForLabel.Name = "Cert_ForLabel"
        Cert_ForLabel.Size = New System.Drawing.Size(100, 14)
        Cert_ForLabel.TabIndex = 101
        Cert_ForLabel.Text = "Certified For"
        '
        'Cert_ForTextBox
        '
        Me.Cert_ForTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_For", True))
        Me.Cert_ForTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_ForTextBox.Location = New System.Drawing.Point(120, 15)
        Me.Cert_ForTextBox.Name = "Cert_ForTextBox"
        Me.Cert_ForTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Cert_ForTextBox.TabIndex = 1
        '
        'Cert_OrgLabel
        '
        Cert_OrgLabel.AutoSize = True
        Cert_OrgLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_OrgLabel.Location = New System.Drawing.Point(10, 44)
        Cert_OrgLabel.Name = "Cert_OrgLabel"
        Cert_OrgLabel.Size = New System.Drawing.Size(100, 14)
        Cert_OrgLabel.TabIndex = 102
        Cert_OrgLabel.Text = "Organization"
        '
        'Cert_OrgTextBox
        '
        Me.Cert_OrgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_Org", True))
        Me.Cert_OrgTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_OrgTextBox.Location = New System.Drawing.Point(120, 41)
        Me.Cert_OrgTextBox.Name = "Cert_OrgTextBox"
        Me.Cert_OrgTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Cert_OrgTextBox.TabIndex = 2
        '
        'Cert_LocLabel
        '
        Cert_LocLabel.AutoSize = True
        Cert_LocLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_LocLabel.Location = New System.Drawing.Point(10, 70)
        Cert_LocLabel.Name = "Cert_LocLabel"
        Cert_LocLabel.Size = New System.Drawing.Size(100, 14)
        Cert_LocLabel.TabIndex = 103
        Cert_LocLabel.Text = "Location"
        '
        'Cert_LocTextBox
        '
        Me.Cert_LocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_Loc", True))
        Me.Cert_LocTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_LocTextBox.Location = New System.Drawing.Point(120, 67)
        Me.Cert_LocTextBox.Name = "Cert_LocTextBox"
        Me.Cert_LocTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Cert_LocTextBox.TabIndex = 3
        '
        'Cert_TeamLabel
        '
        Cert_TeamLabel.AutoSize = True
        Cert_TeamLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_TeamLabel.Location = New System.Drawing.Point(10, 96)
        Cert_TeamLabel.Name = "Cert_TeamLabel"
        Cert_TeamLabel.Size = New System.Drawing.Size(100, 14)
        Cert_TeamLabel.TabIndex = 104
        Cert_TeamLabel.Text = "Team"
        '
        'Cert_TeamTextBox
        '
        Me.Cert_TeamTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_Team", True))
        Me.Cert_TeamTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_TeamTextBox.Location = New System.Drawing.Point(120, 93)
        Me.Cert_TeamTextBox.Name = "Cert_TeamTextBox"
        Me.Cert_TeamTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Cert_TeamTextBox.TabIndex = 4
        '
        'Cert_K9nameLabel
        '
        Cert_K9nameLabel.AutoSize = True
        Cert_K9nameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_K9nameLabel.Location = New System.Drawing.Point(10, 122)
        Cert_K9nameLabel.Name = "Cert_K9nameLabel"
        Cert_K9nameLabel.Size = New System.Drawing.Size(100, 14)
        Cert_K9nameLabel.TabIndex = 105
        Cert_K9nameLabel.Text = "K-9"
        '
        'Cert_K9nameTextBox
        '
        Me.Cert_K9nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_K9name", True))
        Me.Cert_K9nameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_K9nameTextBox.Location = New System.Drawing.Point(120, 119)
        Me.Cert_K9nameTextBox.Name = "Cert_K9nameTextBox"
        Me.Cert_K9nameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Cert_K9nameTextBox.TabIndex = 5
        '
        'Cert_HandlerLabel
        '
        Cert_HandlerLabel.AutoSize = True
        Cert_HandlerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_HandlerLabel.Location = New System.Drawing.Point(10, 148)
        Cert_HandlerLabel.Name = "Cert_HandlerLabel"
        Cert_HandlerLabel.Size = New System.Drawing.Size(100, 14)
        Cert_HandlerLabel.TabIndex = 106
        Cert_HandlerLabel.Text = "Handler"
        '
        'Cert_HandlerTextBox
        '
        Me.Cert_HandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_Handler", True))
        Me.Cert_HandlerTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_HandlerTextBox.Location = New System.Drawing.Point(120, 145)
        Me.Cert_HandlerTextBox.Name = "Cert_HandlerTextBox"
        Me.Cert_HandlerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Cert_HandlerTextBox.TabIndex = 6
        '
        'Cert_DateLabel
        '
        Cert_DateLabel.AutoSize = True
        Cert_DateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_DateLabel.Location = New System.Drawing.Point(340, 18)
        Cert_DateLabel.Name = "Cert_DateLabel"
        Cert_DateLabel.Size = New System.Drawing.Size(100, 14)
        Cert_DateLabel.TabIndex = 107
        Cert_DateLabel.Text = "Date Certified"
        '
        'Cert_DateTextBox
        '
        Me.Cert_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_Date", True))
        Me.Cert_DateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_DateTextBox.Location = New System.Drawing.Point(450, 15)
        Me.Cert_DateTextBox.Name = "Cert_DateTextBox"
        Me.Cert_DateTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Cert_DateTextBox.TabIndex = 7
        '
        'Cert_ExpLabel
        '
        Cert_ExpLabel.AutoSize = True
        Cert_ExpLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_ExpLabel.Location = New System.Drawing.Point(340, 44)
        Cert_ExpLabel.Name = "Cert_ExpLabel"
        Cert_ExpLabel.Size = New System.Drawing.Size(100, 14)
        Cert_ExpLabel.TabIndex = 108
        Cert_ExpLabel.Text = "Expiration Date"
        '
        'Cert_ExpTextBox
        '
        Me.Cert_ExpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_Exp", True))
        Me.Cert_ExpTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_ExpTextBox.Location = New System.Drawing.Point(450, 41)
        Me.Cert_ExpTextBox.Name = "Cert_ExpTextBox"
        Me.Cert_ExpTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Cert_ExpTextBox.TabIndex = 8
        '
        'Cert_StatusLabel
        '
        Cert_StatusLabel.AutoSize = True
        Cert_StatusLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cert_StatusLabel.Location = New System.Drawing.Point(340, 70)
        Cert_StatusLabel.Name = "Cert_StatusLabel"
        Cert_StatusLabel.Size = New System.Drawing.Size(100, 14)
        Cert_StatusLabel.TabIndex = 109
        Cert_StatusLabel.Text = "Status"
        '
        'Cert_StatusTextBox
        '
        Me.Cert_StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_Status", True))
        Me.Cert_StatusTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_StatusTextBox.Location = New System.Drawing.Point(450, 67)
        Me.Cert_StatusTextBox.Name = "Cert_StatusTextBox"
        Me.Cert_StatusTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Cert_StatusTextBox.TabIndex = 9
        '
        'Cert_IDTextBox
        '
        Me.Cert_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CertsBindingSource, "Cert_ID", True))
        Me.Cert_IDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cert_IDTextBox.Location = New System.Drawing.Point(575, 15)
        Me.Cert_IDTextBox.Name = "Cert_IDTextBox"
        Me.Cert_IDTextBox.ReadOnly = True
        Me.Cert_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Cert_IDTextBox.TabIndex = 10
        Me.Cert_IDTextBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(340, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 14)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Certification types for this record"
        '
        'CerttypesDataGridView
        '
        Me.CerttypesDataGridView.AutoGenerateColumns = False
        Me.CerttypesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CerttypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.CerttypesDataGridView.DataSource = Me.CerttypesBindingSource
        Me.CerttypesDataGridView.Location = New System.Drawing.Point(340, 137)
        Me.CerttypesDataGridView.Name = "CerttypesDataGridView"
        Me.CerttypesDataGridView.Size = New System.Drawing.Size(340, 110)
        Me.CerttypesDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CertType_Type"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Certification Type"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CertType_ID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CertType_ID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Cert_ID"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Cert_ID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ToolTip1
        '
        '
        'CertForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 486)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "K-9 Certifications"
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.CertsBindingNavigator)
        Me.Name = "CertForm"
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CertsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CerttypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CertsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CertsBindingNavigator.ResumeLayout(False)
        Me.CertsBindingNavigator.PerformLayout()
        CType(Me.CertsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CerttypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents CertsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CerttypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CertsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.certsTableAdapter
    Friend WithEvents CerttypesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.certtypesTableAdapter
    Friend WithEvents CertsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAddCert As System.Windows.Forms.ToolStripButton
    Friend WithEvents CertsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents CertsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cert_ForTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_OrgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_LocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_TeamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_K9nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_HandlerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_ExpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cert_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CerttypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
