<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aids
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
        Dim TngAids_IDLabel As System.Windows.Forms.Label
        Dim TngAids_TypeLabel As System.Windows.Forms.Label
        Dim TngAids_WgtLabel As System.Windows.Forms.Label
        Dim TngAids_ContainerTypeLabel As System.Windows.Forms.Label
        Dim TngAids_ContainerWgtLabel As System.Windows.Forms.Label
        Dim TngAids_FinWgtLabel As System.Windows.Forms.Label
        Dim TngAids_ActiveLabel As System.Windows.Forms.Label
        Dim TngAids_DateRecLabel As System.Windows.Forms.Label
        Dim TngAids_RecFromLabel As System.Windows.Forms.Label
        Dim TngAids_OrigCaseNumLabel As System.Windows.Forms.Label
        Dim TngAids_AssnToLabel As System.Windows.Forms.Label
        Dim TngAids_AssDateLabel As System.Windows.Forms.Label
        Dim TngAids_DateRetLabel As System.Windows.Forms.Label
        Dim TngAids_RetToLabel As System.Windows.Forms.Label
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.TrainingaidsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrainingaidsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.trainingaidsTableAdapter()
        Me.TrainingaidsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNewAid = New System.Windows.Forms.ToolStripButton()
        Me.TrainingaidsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDeleteAid = New System.Windows.Forms.ToolStripButton()
        Me.TrainingaidsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        TngAids_IDLabel = New System.Windows.Forms.Label()
        Me.TngAids_IDTextBox = New System.Windows.Forms.TextBox()
        TngAids_TypeLabel = New System.Windows.Forms.Label()
        Me.TngAids_TypeTextBox = New System.Windows.Forms.TextBox()
        TngAids_WgtLabel = New System.Windows.Forms.Label()
        Me.TngAids_WgtTextBox = New System.Windows.Forms.TextBox()
        Me.TngAids_WgtUnitComboBox = New System.Windows.Forms.ComboBox()
        TngAids_ContainerTypeLabel = New System.Windows.Forms.Label()
        Me.TngAids_ContainerTypeTextBox = New System.Windows.Forms.TextBox()
        TngAids_ContainerWgtLabel = New System.Windows.Forms.Label()
        Me.TngAids_ContainerWgtTextBox = New System.Windows.Forms.TextBox()
        Me.TngAids_ContWgtUnitComboBox = New System.Windows.Forms.ComboBox()
        TngAids_FinWgtLabel = New System.Windows.Forms.Label()
        Me.TngAids_FinWgtTextBox = New System.Windows.Forms.TextBox()
        TngAids_ActiveLabel = New System.Windows.Forms.Label()
        Me.TngAids_ActiveComboBox = New System.Windows.Forms.ComboBox()
        TngAids_DateRecLabel = New System.Windows.Forms.Label()
        Me.TngAids_DateRecTextBox = New System.Windows.Forms.TextBox()
        TngAids_RecFromLabel = New System.Windows.Forms.Label()
        Me.TngAids_RecFromTextBox = New System.Windows.Forms.TextBox()
        TngAids_OrigCaseNumLabel = New System.Windows.Forms.Label()
        Me.TngAids_OrigCaseNumTextBox = New System.Windows.Forms.TextBox()
        TngAids_AssnToLabel = New System.Windows.Forms.Label()
        Me.TngAids_AssnToTextBox = New System.Windows.Forms.TextBox()
        TngAids_AssDateLabel = New System.Windows.Forms.Label()
        Me.TngAids_AssDateTextBox = New System.Windows.Forms.TextBox()
        TngAids_DateRetLabel = New System.Windows.Forms.Label()
        Me.TngAids_DateRetTextBox = New System.Windows.Forms.TextBox()
        TngAids_RetToLabel = New System.Windows.Forms.Label()
        Me.TngAids_RetToTextBox = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingaidsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingaidsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrainingaidsBindingNavigator.SuspendLayout()
        CType(Me.TrainingaidsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TrainingaidsBindingSource
        '
        Me.TrainingaidsBindingSource.DataMember = "trainingaids"
        Me.TrainingaidsBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TrainingaidsTableAdapter
        '
        Me.TrainingaidsTableAdapter.ClearBeforeFill = True
        '
        'TrainingaidsBindingNavigator
        '
        Me.TrainingaidsBindingNavigator.AddNewItem = Nothing
        Me.TrainingaidsBindingNavigator.BindingSource = Me.TrainingaidsBindingSource
        Me.TrainingaidsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TrainingaidsBindingNavigator.DeleteItem = Nothing
        Me.TrainingaidsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.btnNewAid, Me.TrainingaidsBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDeleteAid})
        Me.TrainingaidsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TrainingaidsBindingNavigator.MoveFirstItem = Nothing
        Me.TrainingaidsBindingNavigator.MoveLastItem = Nothing
        Me.TrainingaidsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TrainingaidsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TrainingaidsBindingNavigator.Name = "TrainingaidsBindingNavigator"
        Me.TrainingaidsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TrainingaidsBindingNavigator.Size = New System.Drawing.Size(700, 25)
        Me.TrainingaidsBindingNavigator.TabIndex = 0
        Me.TrainingaidsBindingNavigator.Text = "BindingNavigator1"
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
        'btnNewAid
        '
        Me.btnNewAid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewAid.ForeColor = System.Drawing.Color.Blue
        Me.btnNewAid.Image = My.Resources.Resources.AddRec2
        Me.btnNewAid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewAid.Name = "btnNewAid"
        Me.btnNewAid.Text = "Add New Aid"
        '
        'TrainingaidsBindingNavigatorSaveItem
        '
        Me.TrainingaidsBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrainingaidsBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.TrainingaidsBindingNavigatorSaveItem.Image = My.Resources.Resources.saveHS
        Me.TrainingaidsBindingNavigatorSaveItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TrainingaidsBindingNavigatorSaveItem.Name = "TrainingaidsBindingNavigatorSaveItem"
        Me.TrainingaidsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteAid
        '
        Me.btnDeleteAid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAid.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteAid.Image = My.Resources.Resources.DeleteHS
        Me.btnDeleteAid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteAid.Name = "btnDeleteAid"
        Me.btnDeleteAid.Text = "Delete"
        '
        'TrainingaidsDataGridView
        '
        Me.TrainingaidsDataGridView.AllowUserToAddRows = False
        Me.TrainingaidsDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrainingaidsDataGridView.AutoGenerateColumns = False
        Me.TrainingaidsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TrainingaidsDataGridView.DataSource = Me.TrainingaidsBindingSource
        Me.TrainingaidsDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.TrainingaidsDataGridView.Name = "TrainingaidsDataGridView"
        Me.TrainingaidsDataGridView.Size = New System.Drawing.Size(700, 160)
        Me.TrainingaidsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TngAids_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Aid ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TngAids_Type"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TngAids_Wgt"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Wgt"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TngAids_WgtUnit"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TngAids_AssnTo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Assigned To"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TngAids_Active"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Active"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'TngAids_IDLabel
        '
        TngAids_IDLabel.AutoSize = True
        TngAids_IDLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_IDLabel.Location = New System.Drawing.Point(10, 203)
        TngAids_IDLabel.Name = "TngAids_IDLabel"
        TngAids_IDLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_IDLabel.TabIndex = 102
        TngAids_IDLabel.Text = "Aid ID"
        '
        'TngAids_IDTextBox
        '
        Me.TngAids_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_ID", True))
        Me.TngAids_IDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_IDTextBox.Location = New System.Drawing.Point(120, 200)
        Me.TngAids_IDTextBox.Name = "TngAids_IDTextBox"
        Me.TngAids_IDTextBox.Size = New System.Drawing.Size(180, 20)
        Me.TngAids_IDTextBox.TabIndex = 2
        '
        'TngAids_TypeLabel
        '
        TngAids_TypeLabel.AutoSize = True
        TngAids_TypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_TypeLabel.Location = New System.Drawing.Point(10, 229)
        TngAids_TypeLabel.Name = "TngAids_TypeLabel"
        TngAids_TypeLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_TypeLabel.TabIndex = 103
        TngAids_TypeLabel.Text = "Aid Type"
        '
        'TngAids_TypeTextBox
        '
        Me.TngAids_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_Type", True))
        Me.TngAids_TypeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_TypeTextBox.Location = New System.Drawing.Point(120, 226)
        Me.TngAids_TypeTextBox.Name = "TngAids_TypeTextBox"
        Me.TngAids_TypeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.TngAids_TypeTextBox.TabIndex = 3
        '
        'TngAids_WgtLabel
        '
        TngAids_WgtLabel.AutoSize = True
        TngAids_WgtLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_WgtLabel.Location = New System.Drawing.Point(10, 255)
        TngAids_WgtLabel.Name = "TngAids_WgtLabel"
        TngAids_WgtLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_WgtLabel.TabIndex = 104
        TngAids_WgtLabel.Text = "Weight"
        '
        'TngAids_WgtTextBox
        '
        Me.TngAids_WgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_Wgt", True))
        Me.TngAids_WgtTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_WgtTextBox.Location = New System.Drawing.Point(120, 252)
        Me.TngAids_WgtTextBox.Name = "TngAids_WgtTextBox"
        Me.TngAids_WgtTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TngAids_WgtTextBox.TabIndex = 4
        '
        'TngAids_WgtUnitComboBox
        '
        Me.TngAids_WgtUnitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_WgtUnit", True))
        Me.TngAids_WgtUnitComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_WgtUnitComboBox.Items.AddRange(New Object() {"GM(S)", "KILO(S)", "LBS", "ML.", "OZ.", "DROP(S)"})
        Me.TngAids_WgtUnitComboBox.Location = New System.Drawing.Point(210, 252)
        Me.TngAids_WgtUnitComboBox.Name = "TngAids_WgtUnitComboBox"
        Me.TngAids_WgtUnitComboBox.Size = New System.Drawing.Size(90, 20)
        Me.TngAids_WgtUnitComboBox.TabIndex = 5
        '
        'TngAids_ContainerTypeLabel
        '
        TngAids_ContainerTypeLabel.AutoSize = True
        TngAids_ContainerTypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_ContainerTypeLabel.Location = New System.Drawing.Point(10, 281)
        TngAids_ContainerTypeLabel.Name = "TngAids_ContainerTypeLabel"
        TngAids_ContainerTypeLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_ContainerTypeLabel.TabIndex = 106
        TngAids_ContainerTypeLabel.Text = "Container"
        '
        'TngAids_ContainerTypeTextBox
        '
        Me.TngAids_ContainerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_ContainerType", True))
        Me.TngAids_ContainerTypeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_ContainerTypeTextBox.Location = New System.Drawing.Point(120, 278)
        Me.TngAids_ContainerTypeTextBox.Name = "TngAids_ContainerTypeTextBox"
        Me.TngAids_ContainerTypeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.TngAids_ContainerTypeTextBox.TabIndex = 6
        '
        'TngAids_ContainerWgtLabel
        '
        TngAids_ContainerWgtLabel.AutoSize = True
        TngAids_ContainerWgtLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_ContainerWgtLabel.Location = New System.Drawing.Point(10, 307)
        TngAids_ContainerWgtLabel.Name = "TngAids_ContainerWgtLabel"
        TngAids_ContainerWgtLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_ContainerWgtLabel.TabIndex = 107
        TngAids_ContainerWgtLabel.Text = "Container Wgt"
        '
        'TngAids_ContainerWgtTextBox
        '
        Me.TngAids_ContainerWgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_ContainerWgt", True))
        Me.TngAids_ContainerWgtTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_ContainerWgtTextBox.Location = New System.Drawing.Point(120, 304)
        Me.TngAids_ContainerWgtTextBox.Name = "TngAids_ContainerWgtTextBox"
        Me.TngAids_ContainerWgtTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TngAids_ContainerWgtTextBox.TabIndex = 7
        '
        'TngAids_ContWgtUnitComboBox
        '
        Me.TngAids_ContWgtUnitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_ContWgtUnit", True))
        Me.TngAids_ContWgtUnitComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_ContWgtUnitComboBox.Items.AddRange(New Object() {"GM(S)", "KILO(S)", "LBS", "ML.", "OZ.", "DROP(S)"})
        Me.TngAids_ContWgtUnitComboBox.Location = New System.Drawing.Point(210, 304)
        Me.TngAids_ContWgtUnitComboBox.Name = "TngAids_ContWgtUnitComboBox"
        Me.TngAids_ContWgtUnitComboBox.Size = New System.Drawing.Size(90, 20)
        Me.TngAids_ContWgtUnitComboBox.TabIndex = 8
        '
        'TngAids_FinWgtLabel
        '
        TngAids_FinWgtLabel.AutoSize = True
        TngAids_FinWgtLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_FinWgtLabel.Location = New System.Drawing.Point(10, 333)
        TngAids_FinWgtLabel.Name = "TngAids_FinWgtLabel"
        TngAids_FinWgtLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_FinWgtLabel.TabIndex = 109
        TngAids_FinWgtLabel.Text = "Final Weight"
        '
        'TngAids_FinWgtTextBox
        '
        Me.TngAids_FinWgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_FinWgt", True))
        Me.TngAids_FinWgtTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_FinWgtTextBox.Location = New System.Drawing.Point(120, 330)
        Me.TngAids_FinWgtTextBox.Name = "TngAids_FinWgtTextBox"
        Me.TngAids_FinWgtTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TngAids_FinWgtTextBox.TabIndex = 9
        '
        'TngAids_ActiveLabel
        '
        TngAids_ActiveLabel.AutoSize = True
        TngAids_ActiveLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_ActiveLabel.Location = New System.Drawing.Point(10, 359)
        TngAids_ActiveLabel.Name = "TngAids_ActiveLabel"
        TngAids_ActiveLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_ActiveLabel.TabIndex = 110
        TngAids_ActiveLabel.Text = "Active"
        '
        'TngAids_ActiveComboBox
        '
        Me.TngAids_ActiveComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_Active", True))
        Me.TngAids_ActiveComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_ActiveComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.TngAids_ActiveComboBox.Location = New System.Drawing.Point(120, 356)
        Me.TngAids_ActiveComboBox.Name = "TngAids_ActiveComboBox"
        Me.TngAids_ActiveComboBox.Size = New System.Drawing.Size(80, 20)
        Me.TngAids_ActiveComboBox.TabIndex = 10
        '
        'TngAids_DateRecLabel
        '
        TngAids_DateRecLabel.AutoSize = True
        TngAids_DateRecLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_DateRecLabel.Location = New System.Drawing.Point(360, 203)
        TngAids_DateRecLabel.Name = "TngAids_DateRecLabel"
        TngAids_DateRecLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_DateRecLabel.TabIndex = 111
        TngAids_DateRecLabel.Text = "Date Received"
        '
        'TngAids_DateRecTextBox
        '
        Me.TngAids_DateRecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_DateRec", True))
        Me.TngAids_DateRecTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_DateRecTextBox.Location = New System.Drawing.Point(470, 200)
        Me.TngAids_DateRecTextBox.Name = "TngAids_DateRecTextBox"
        Me.TngAids_DateRecTextBox.Size = New System.Drawing.Size(120, 20)
        Me.TngAids_DateRecTextBox.TabIndex = 11
        '
        'TngAids_RecFromLabel
        '
        TngAids_RecFromLabel.AutoSize = True
        TngAids_RecFromLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_RecFromLabel.Location = New System.Drawing.Point(360, 229)
        TngAids_RecFromLabel.Name = "TngAids_RecFromLabel"
        TngAids_RecFromLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_RecFromLabel.TabIndex = 112
        TngAids_RecFromLabel.Text = "Received From"
        '
        'TngAids_RecFromTextBox
        '
        Me.TngAids_RecFromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_RecFrom", True))
        Me.TngAids_RecFromTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_RecFromTextBox.Location = New System.Drawing.Point(470, 226)
        Me.TngAids_RecFromTextBox.Name = "TngAids_RecFromTextBox"
        Me.TngAids_RecFromTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TngAids_RecFromTextBox.TabIndex = 12
        '
        'TngAids_OrigCaseNumLabel
        '
        TngAids_OrigCaseNumLabel.AutoSize = True
        TngAids_OrigCaseNumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_OrigCaseNumLabel.Location = New System.Drawing.Point(360, 255)
        TngAids_OrigCaseNumLabel.Name = "TngAids_OrigCaseNumLabel"
        TngAids_OrigCaseNumLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_OrigCaseNumLabel.TabIndex = 113
        TngAids_OrigCaseNumLabel.Text = "Original Case #"
        '
        'TngAids_OrigCaseNumTextBox
        '
        Me.TngAids_OrigCaseNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_OrigCaseNum", True))
        Me.TngAids_OrigCaseNumTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_OrigCaseNumTextBox.Location = New System.Drawing.Point(470, 252)
        Me.TngAids_OrigCaseNumTextBox.Name = "TngAids_OrigCaseNumTextBox"
        Me.TngAids_OrigCaseNumTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TngAids_OrigCaseNumTextBox.TabIndex = 13
        '
        'TngAids_AssnToLabel
        '
        TngAids_AssnToLabel.AutoSize = True
        TngAids_AssnToLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_AssnToLabel.Location = New System.Drawing.Point(360, 281)
        TngAids_AssnToLabel.Name = "TngAids_AssnToLabel"
        TngAids_AssnToLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_AssnToLabel.TabIndex = 114
        TngAids_AssnToLabel.Text = "Assigned To"
        '
        'TngAids_AssnToTextBox
        '
        Me.TngAids_AssnToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_AssnTo", True))
        Me.TngAids_AssnToTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_AssnToTextBox.Location = New System.Drawing.Point(470, 278)
        Me.TngAids_AssnToTextBox.Name = "TngAids_AssnToTextBox"
        Me.TngAids_AssnToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TngAids_AssnToTextBox.TabIndex = 14
        '
        'TngAids_AssDateLabel
        '
        TngAids_AssDateLabel.AutoSize = True
        TngAids_AssDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_AssDateLabel.Location = New System.Drawing.Point(360, 307)
        TngAids_AssDateLabel.Name = "TngAids_AssDateLabel"
        TngAids_AssDateLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_AssDateLabel.TabIndex = 115
        TngAids_AssDateLabel.Text = "Date Assigned"
        '
        'TngAids_AssDateTextBox
        '
        Me.TngAids_AssDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_AssDate", True))
        Me.TngAids_AssDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_AssDateTextBox.Location = New System.Drawing.Point(470, 304)
        Me.TngAids_AssDateTextBox.Name = "TngAids_AssDateTextBox"
        Me.TngAids_AssDateTextBox.Size = New System.Drawing.Size(120, 20)
        Me.TngAids_AssDateTextBox.TabIndex = 15
        '
        'TngAids_DateRetLabel
        '
        TngAids_DateRetLabel.AutoSize = True
        TngAids_DateRetLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_DateRetLabel.Location = New System.Drawing.Point(360, 333)
        TngAids_DateRetLabel.Name = "TngAids_DateRetLabel"
        TngAids_DateRetLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_DateRetLabel.TabIndex = 116
        TngAids_DateRetLabel.Text = "Date Returned"
        '
        'TngAids_DateRetTextBox
        '
        Me.TngAids_DateRetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_DateRet", True))
        Me.TngAids_DateRetTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_DateRetTextBox.Location = New System.Drawing.Point(470, 330)
        Me.TngAids_DateRetTextBox.Name = "TngAids_DateRetTextBox"
        Me.TngAids_DateRetTextBox.Size = New System.Drawing.Size(120, 20)
        Me.TngAids_DateRetTextBox.TabIndex = 16
        '
        'TngAids_RetToLabel
        '
        TngAids_RetToLabel.AutoSize = True
        TngAids_RetToLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TngAids_RetToLabel.Location = New System.Drawing.Point(360, 359)
        TngAids_RetToLabel.Name = "TngAids_RetToLabel"
        TngAids_RetToLabel.Size = New System.Drawing.Size(100, 14)
        TngAids_RetToLabel.TabIndex = 117
        TngAids_RetToLabel.Text = "Returned To"
        '
        'TngAids_RetToTextBox
        '
        Me.TngAids_RetToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingaidsBindingSource, "TngAids_RetTo", True))
        Me.TngAids_RetToTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAids_RetToTextBox.Location = New System.Drawing.Point(470, 356)
        Me.TngAids_RetToTextBox.Name = "TngAids_RetToTextBox"
        Me.TngAids_RetToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TngAids_RetToTextBox.TabIndex = 17
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ToolTip1
        '
        '
        'Aids
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(700, 420)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Training Aid Manager"
        Me.Controls.Add(Me.TrainingaidsBindingNavigator)
        Me.Controls.Add(Me.TrainingaidsDataGridView)
        Me.Controls.Add(TngAids_IDLabel)
        Me.Controls.Add(Me.TngAids_IDTextBox)
        Me.Controls.Add(TngAids_TypeLabel)
        Me.Controls.Add(Me.TngAids_TypeTextBox)
        Me.Controls.Add(TngAids_WgtLabel)
        Me.Controls.Add(Me.TngAids_WgtTextBox)
        Me.Controls.Add(Me.TngAids_WgtUnitComboBox)
        Me.Controls.Add(TngAids_ContainerTypeLabel)
        Me.Controls.Add(Me.TngAids_ContainerTypeTextBox)
        Me.Controls.Add(TngAids_ContainerWgtLabel)
        Me.Controls.Add(Me.TngAids_ContainerWgtTextBox)
        Me.Controls.Add(Me.TngAids_ContWgtUnitComboBox)
        Me.Controls.Add(TngAids_FinWgtLabel)
        Me.Controls.Add(Me.TngAids_FinWgtTextBox)
        Me.Controls.Add(TngAids_ActiveLabel)
        Me.Controls.Add(Me.TngAids_ActiveComboBox)
        Me.Controls.Add(TngAids_DateRecLabel)
        Me.Controls.Add(Me.TngAids_DateRecTextBox)
        Me.Controls.Add(TngAids_RecFromLabel)
        Me.Controls.Add(Me.TngAids_RecFromTextBox)
        Me.Controls.Add(TngAids_OrigCaseNumLabel)
        Me.Controls.Add(Me.TngAids_OrigCaseNumTextBox)
        Me.Controls.Add(TngAids_AssnToLabel)
        Me.Controls.Add(Me.TngAids_AssnToTextBox)
        Me.Controls.Add(TngAids_AssDateLabel)
        Me.Controls.Add(Me.TngAids_AssDateTextBox)
        Me.Controls.Add(TngAids_DateRetLabel)
        Me.Controls.Add(Me.TngAids_DateRetTextBox)
        Me.Controls.Add(TngAids_RetToLabel)
        Me.Controls.Add(Me.TngAids_RetToTextBox)
        Me.Name = "Aids"
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingaidsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingaidsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrainingaidsBindingNavigator.ResumeLayout(False)
        Me.TrainingaidsBindingNavigator.PerformLayout()
        CType(Me.TrainingaidsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents TrainingaidsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrainingaidsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.trainingaidsTableAdapter
    Friend WithEvents TrainingaidsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNewAid As System.Windows.Forms.ToolStripButton
    Friend WithEvents TrainingaidsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDeleteAid As System.Windows.Forms.ToolStripButton
    Friend WithEvents TrainingaidsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TngAids_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_WgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_WgtUnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TngAids_ContainerTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_ContainerWgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_ContWgtUnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TngAids_FinWgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_ActiveComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TngAids_DateRecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_RecFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_OrigCaseNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_AssnToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_AssDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_DateRetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAids_RetToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
