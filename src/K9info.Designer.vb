<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class K9info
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
        Dim K9_NameLabel As System.Windows.Forms.Label
        Dim K9_TypeLabel As System.Windows.Forms.Label
        Dim K9Info_TypeTrainingLabel As System.Windows.Forms.Label
        Dim K9_GenderLabel As System.Windows.Forms.Label
        Dim K9_DOBLabel As System.Windows.Forms.Label
        Dim K9_POBLabel As System.Windows.Forms.Label
        Dim K9_IDnumLabel As System.Windows.Forms.Label
        Dim K9_KennelNameLabel As System.Windows.Forms.Label
        Dim K9_ActiveLabel As System.Windows.Forms.Label
        Dim K9_TrainerLabel As System.Windows.Forms.Label
        Dim K9_TrainerPhoneLabel As System.Windows.Forms.Label
        Dim K9_VetLabel As System.Windows.Forms.Label
        Dim K9_VetPhoneLabel As System.Windows.Forms.Label
        Dim K9_StartDateLabel As System.Windows.Forms.Label
        Dim K9_RetireDateLabel As System.Windows.Forms.Label
        Dim K9_RtireReaseonLabel As System.Windows.Forms.Label
        Dim K9_AllergiesLabel As System.Windows.Forms.Label
        Dim K9_NotesLabel As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.K9infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.K9infoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.k9infoTableAdapter()
        Me.K9infoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAddK9 = New System.Windows.Forms.ToolStripButton()
        Me.K9infoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDeleteK9 = New System.Windows.Forms.ToolStripButton()
        Me.K9infoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        K9_NameLabel = New System.Windows.Forms.Label()
        Me.K9_NameTextBox = New System.Windows.Forms.TextBox()
        K9_TypeLabel = New System.Windows.Forms.Label()
        Me.K9_TypeTextBox = New System.Windows.Forms.TextBox()
        K9Info_TypeTrainingLabel = New System.Windows.Forms.Label()
        Me.K9Info_TypeTrainingTextBox = New System.Windows.Forms.TextBox()
        K9_GenderLabel = New System.Windows.Forms.Label()
        Me.K9_GenderComboBox = New System.Windows.Forms.ComboBox()
        K9_DOBLabel = New System.Windows.Forms.Label()
        Me.K9_DOBTextBox = New System.Windows.Forms.TextBox()
        K9_POBLabel = New System.Windows.Forms.Label()
        Me.K9_POBTextBox = New System.Windows.Forms.TextBox()
        K9_IDnumLabel = New System.Windows.Forms.Label()
        Me.K9_IDnumTextBox = New System.Windows.Forms.TextBox()
        K9_KennelNameLabel = New System.Windows.Forms.Label()
        Me.K9_KennelNameTextBox = New System.Windows.Forms.TextBox()
        K9_ActiveLabel = New System.Windows.Forms.Label()
        Me.K9_ActiveComboBox = New System.Windows.Forms.ComboBox()
        K9_TrainerLabel = New System.Windows.Forms.Label()
        Me.K9_TrainerTextBox = New System.Windows.Forms.TextBox()
        K9_TrainerPhoneLabel = New System.Windows.Forms.Label()
        Me.K9_TrainerPhoneTextBox = New System.Windows.Forms.TextBox()
        K9_VetLabel = New System.Windows.Forms.Label()
        Me.K9_VetTextBox = New System.Windows.Forms.TextBox()
        K9_VetPhoneLabel = New System.Windows.Forms.Label()
        Me.K9_VetPhoneTextBox = New System.Windows.Forms.TextBox()
        K9_StartDateLabel = New System.Windows.Forms.Label()
        Me.K9_StartDateTextBox = New System.Windows.Forms.TextBox()
        K9_RetireDateLabel = New System.Windows.Forms.Label()
        Me.K9_RetireDateTextBox = New System.Windows.Forms.TextBox()
        K9_RtireReaseonLabel = New System.Windows.Forms.Label()
        Me.K9_RtireReaseonTextBox = New System.Windows.Forms.TextBox()
        K9_AllergiesLabel = New System.Windows.Forms.Label()
        Me.K9_AllergiesTextBox = New System.Windows.Forms.TextBox()
        K9_NotesLabel = New System.Windows.Forms.Label()
        Me.K9_NotesTextBox = New System.Windows.Forms.TextBox()
        Me.K9_FixedCheckBox = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1.SuspendLayout()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K9infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K9infoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.K9infoBindingNavigator.SuspendLayout()
        CType(Me.K9infoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.K9infoDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(K9_NameLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_NameTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_TypeLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_TypeTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9Info_TypeTrainingLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9Info_TypeTrainingTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_GenderLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_GenderComboBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_DOBLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_DOBTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_POBLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_POBTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_IDnumLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_IDnumTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_KennelNameLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_KennelNameTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_ActiveLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_ActiveComboBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_TrainerLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_TrainerTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_TrainerPhoneLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_TrainerPhoneTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_VetLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_VetTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_VetPhoneLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_VetPhoneTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_StartDateLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_StartDateTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_RetireDateLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_RetireDateTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_RtireReaseonLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_RtireReaseonTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_AllergiesLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_AllergiesTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(K9_NotesLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_NotesTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.K9_FixedCheckBox)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Size = New System.Drawing.Size(700, 461)
        Me.SplitContainer1.SplitterDistance = 170
        Me.SplitContainer1.TabIndex = 1
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'K9infoBindingSource
        '
        Me.K9infoBindingSource.DataMember = "k9info"
        Me.K9infoBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'K9infoTableAdapter
        '
        Me.K9infoTableAdapter.ClearBeforeFill = True
        '
        'K9infoBindingNavigator
        '
        Me.K9infoBindingNavigator.AddNewItem = Nothing
        Me.K9infoBindingNavigator.BindingSource = Me.K9infoBindingSource
        Me.K9infoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.K9infoBindingNavigator.DeleteItem = Nothing
        Me.K9infoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.btnAddK9, Me.K9infoBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDeleteK9})
        Me.K9infoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.K9infoBindingNavigator.MoveFirstItem = Nothing
        Me.K9infoBindingNavigator.MoveLastItem = Nothing
        Me.K9infoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.K9infoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.K9infoBindingNavigator.Name = "K9infoBindingNavigator"
        Me.K9infoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.K9infoBindingNavigator.Size = New System.Drawing.Size(700, 25)
        Me.K9infoBindingNavigator.TabIndex = 0
        Me.K9infoBindingNavigator.Text = "BindingNavigator1"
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
        'btnAddK9
        '
        Me.btnAddK9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddK9.ForeColor = System.Drawing.Color.Blue
        Me.btnAddK9.Image = My.Resources.Resources.AddRec2
        Me.btnAddK9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddK9.Name = "btnAddK9"
        Me.btnAddK9.Text = "Add New K-9"
        '
        'K9infoBindingNavigatorSaveItem
        '
        Me.K9infoBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9infoBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.K9infoBindingNavigatorSaveItem.Image = My.Resources.Resources.saveHS
        Me.K9infoBindingNavigatorSaveItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.K9infoBindingNavigatorSaveItem.Name = "K9infoBindingNavigatorSaveItem"
        Me.K9infoBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteK9
        '
        Me.btnDeleteK9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteK9.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteK9.Image = My.Resources.Resources.DeleteHS
        Me.btnDeleteK9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteK9.Name = "btnDeleteK9"
        Me.btnDeleteK9.Text = "Delete"
        '
        'K9infoDataGridView
        '
        Me.K9infoDataGridView.AllowUserToAddRows = False
        Me.K9infoDataGridView.AutoGenerateColumns = False
        Me.K9infoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.K9infoDataGridView.DataSource = Me.K9infoBindingSource
        Me.K9infoDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.K9infoDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.K9infoDataGridView.Name = "K9infoDataGridView"
        Me.K9infoDataGridView.Size = New System.Drawing.Size(700, 170)
        Me.K9infoDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "K9_Name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "K-9"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "K9_Type"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Breed"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "K9Info_TypeTraining"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Training Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "K9_Gender"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Gender"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "K9_Active"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Active"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'K9_NameLabel
        '
        K9_NameLabel.AutoSize = True
        K9_NameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_NameLabel.Location = New System.Drawing.Point(10, 15)
        K9_NameLabel.Name = "K9_NameLabel"
        K9_NameLabel.Size = New System.Drawing.Size(100, 14)
        K9_NameLabel.TabIndex = 101
        K9_NameLabel.Text = "K-9 Name"
        '
        'K9_NameTextBox
        '
        Me.K9_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Name", True))
        Me.K9_NameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_NameTextBox.Location = New System.Drawing.Point(120, 12)
        Me.K9_NameTextBox.Name = "K9_NameTextBox"
        Me.K9_NameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_NameTextBox.TabIndex = 1
        '
        'K9_TypeLabel
        '
        K9_TypeLabel.AutoSize = True
        K9_TypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_TypeLabel.Location = New System.Drawing.Point(10, 41)
        K9_TypeLabel.Name = "K9_TypeLabel"
        K9_TypeLabel.Size = New System.Drawing.Size(100, 14)
        K9_TypeLabel.TabIndex = 102
        K9_TypeLabel.Text = "Breed"
        '
        'K9_TypeTextBox
        '
        Me.K9_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Type", True))
        Me.K9_TypeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_TypeTextBox.Location = New System.Drawing.Point(120, 38)
        Me.K9_TypeTextBox.Name = "K9_TypeTextBox"
        Me.K9_TypeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_TypeTextBox.TabIndex = 2
        '
        'K9Info_TypeTrainingLabel
        '
        K9Info_TypeTrainingLabel.AutoSize = True
        K9Info_TypeTrainingLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9Info_TypeTrainingLabel.Location = New System.Drawing.Point(10, 67)
        K9Info_TypeTrainingLabel.Name = "K9Info_TypeTrainingLabel"
        K9Info_TypeTrainingLabel.Size = New System.Drawing.Size(100, 14)
        K9Info_TypeTrainingLabel.TabIndex = 103
        K9Info_TypeTrainingLabel.Text = "Training Type"
        '
        'K9Info_TypeTrainingTextBox
        '
        Me.K9Info_TypeTrainingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9Info_TypeTraining", True))
        Me.K9Info_TypeTrainingTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9Info_TypeTrainingTextBox.Location = New System.Drawing.Point(120, 64)
        Me.K9Info_TypeTrainingTextBox.Name = "K9Info_TypeTrainingTextBox"
        Me.K9Info_TypeTrainingTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9Info_TypeTrainingTextBox.TabIndex = 3
        '
        'K9_GenderLabel
        '
        K9_GenderLabel.AutoSize = True
        K9_GenderLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_GenderLabel.Location = New System.Drawing.Point(10, 93)
        K9_GenderLabel.Name = "K9_GenderLabel"
        K9_GenderLabel.Size = New System.Drawing.Size(100, 14)
        K9_GenderLabel.TabIndex = 104
        K9_GenderLabel.Text = "Gender"
        '
        'K9_GenderComboBox
        '
        Me.K9_GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Gender", True))
        Me.K9_GenderComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_GenderComboBox.Items.AddRange(New Object() {"Male", "Female"})
        Me.K9_GenderComboBox.Location = New System.Drawing.Point(120, 90)
        Me.K9_GenderComboBox.Name = "K9_GenderComboBox"
        Me.K9_GenderComboBox.Size = New System.Drawing.Size(100, 20)
        Me.K9_GenderComboBox.TabIndex = 4
        '
        'K9_DOBLabel
        '
        K9_DOBLabel.AutoSize = True
        K9_DOBLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_DOBLabel.Location = New System.Drawing.Point(10, 119)
        K9_DOBLabel.Name = "K9_DOBLabel"
        K9_DOBLabel.Size = New System.Drawing.Size(100, 14)
        K9_DOBLabel.TabIndex = 105
        K9_DOBLabel.Text = "Date of Birth"
        '
        'K9_DOBTextBox
        '
        Me.K9_DOBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_DOB", True))
        Me.K9_DOBTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_DOBTextBox.Location = New System.Drawing.Point(120, 116)
        Me.K9_DOBTextBox.Name = "K9_DOBTextBox"
        Me.K9_DOBTextBox.Size = New System.Drawing.Size(100, 20)
        Me.K9_DOBTextBox.TabIndex = 5
        '
        'K9_POBLabel
        '
        K9_POBLabel.AutoSize = True
        K9_POBLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_POBLabel.Location = New System.Drawing.Point(10, 145)
        K9_POBLabel.Name = "K9_POBLabel"
        K9_POBLabel.Size = New System.Drawing.Size(100, 14)
        K9_POBLabel.TabIndex = 106
        K9_POBLabel.Text = "Place of Birth"
        '
        'K9_POBTextBox
        '
        Me.K9_POBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_POB", True))
        Me.K9_POBTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_POBTextBox.Location = New System.Drawing.Point(120, 142)
        Me.K9_POBTextBox.Name = "K9_POBTextBox"
        Me.K9_POBTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_POBTextBox.TabIndex = 6
        '
        'K9_IDnumLabel
        '
        K9_IDnumLabel.AutoSize = True
        K9_IDnumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_IDnumLabel.Location = New System.Drawing.Point(10, 171)
        K9_IDnumLabel.Name = "K9_IDnumLabel"
        K9_IDnumLabel.Size = New System.Drawing.Size(100, 14)
        K9_IDnumLabel.TabIndex = 107
        K9_IDnumLabel.Text = "ID Number"
        '
        'K9_IDnumTextBox
        '
        Me.K9_IDnumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_IDnum", True))
        Me.K9_IDnumTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_IDnumTextBox.Location = New System.Drawing.Point(120, 168)
        Me.K9_IDnumTextBox.Name = "K9_IDnumTextBox"
        Me.K9_IDnumTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_IDnumTextBox.TabIndex = 7
        '
        'K9_KennelNameLabel
        '
        K9_KennelNameLabel.AutoSize = True
        K9_KennelNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_KennelNameLabel.Location = New System.Drawing.Point(10, 197)
        K9_KennelNameLabel.Name = "K9_KennelNameLabel"
        K9_KennelNameLabel.Size = New System.Drawing.Size(100, 14)
        K9_KennelNameLabel.TabIndex = 108
        K9_KennelNameLabel.Text = "Kennel Name"
        '
        'K9_KennelNameTextBox
        '
        Me.K9_KennelNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_KennelName", True))
        Me.K9_KennelNameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_KennelNameTextBox.Location = New System.Drawing.Point(120, 194)
        Me.K9_KennelNameTextBox.Name = "K9_KennelNameTextBox"
        Me.K9_KennelNameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_KennelNameTextBox.TabIndex = 8
        '
        'K9_ActiveLabel
        '
        K9_ActiveLabel.AutoSize = True
        K9_ActiveLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_ActiveLabel.Location = New System.Drawing.Point(10, 223)
        K9_ActiveLabel.Name = "K9_ActiveLabel"
        K9_ActiveLabel.Size = New System.Drawing.Size(100, 14)
        K9_ActiveLabel.TabIndex = 109
        K9_ActiveLabel.Text = "Active"
        '
        'K9_ActiveComboBox
        '
        Me.K9_ActiveComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Active", True))
        Me.K9_ActiveComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_ActiveComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.K9_ActiveComboBox.Location = New System.Drawing.Point(120, 220)
        Me.K9_ActiveComboBox.Name = "K9_ActiveComboBox"
        Me.K9_ActiveComboBox.Size = New System.Drawing.Size(100, 20)
        Me.K9_ActiveComboBox.TabIndex = 9
        '
        'K9_TrainerLabel
        '
        K9_TrainerLabel.AutoSize = True
        K9_TrainerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_TrainerLabel.Location = New System.Drawing.Point(330, 15)
        K9_TrainerLabel.Name = "K9_TrainerLabel"
        K9_TrainerLabel.Size = New System.Drawing.Size(100, 14)
        K9_TrainerLabel.TabIndex = 110
        K9_TrainerLabel.Text = "Trainer"
        '
        'K9_TrainerTextBox
        '
        Me.K9_TrainerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Trainer", True))
        Me.K9_TrainerTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_TrainerTextBox.Location = New System.Drawing.Point(440, 12)
        Me.K9_TrainerTextBox.Name = "K9_TrainerTextBox"
        Me.K9_TrainerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_TrainerTextBox.TabIndex = 10
        '
        'K9_TrainerPhoneLabel
        '
        K9_TrainerPhoneLabel.AutoSize = True
        K9_TrainerPhoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_TrainerPhoneLabel.Location = New System.Drawing.Point(330, 41)
        K9_TrainerPhoneLabel.Name = "K9_TrainerPhoneLabel"
        K9_TrainerPhoneLabel.Size = New System.Drawing.Size(100, 14)
        K9_TrainerPhoneLabel.TabIndex = 111
        K9_TrainerPhoneLabel.Text = "Trainer Phone"
        '
        'K9_TrainerPhoneTextBox
        '
        Me.K9_TrainerPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_TrainerPhone", True))
        Me.K9_TrainerPhoneTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_TrainerPhoneTextBox.Location = New System.Drawing.Point(440, 38)
        Me.K9_TrainerPhoneTextBox.Name = "K9_TrainerPhoneTextBox"
        Me.K9_TrainerPhoneTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_TrainerPhoneTextBox.TabIndex = 11
        '
        'K9_VetLabel
        '
        K9_VetLabel.AutoSize = True
        K9_VetLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_VetLabel.Location = New System.Drawing.Point(330, 67)
        K9_VetLabel.Name = "K9_VetLabel"
        K9_VetLabel.Size = New System.Drawing.Size(100, 14)
        K9_VetLabel.TabIndex = 112
        K9_VetLabel.Text = "Veterinarian"
        '
        'K9_VetTextBox
        '
        Me.K9_VetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Vet", True))
        Me.K9_VetTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_VetTextBox.Location = New System.Drawing.Point(440, 64)
        Me.K9_VetTextBox.Name = "K9_VetTextBox"
        Me.K9_VetTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_VetTextBox.TabIndex = 12
        '
        'K9_VetPhoneLabel
        '
        K9_VetPhoneLabel.AutoSize = True
        K9_VetPhoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_VetPhoneLabel.Location = New System.Drawing.Point(330, 93)
        K9_VetPhoneLabel.Name = "K9_VetPhoneLabel"
        K9_VetPhoneLabel.Size = New System.Drawing.Size(100, 14)
        K9_VetPhoneLabel.TabIndex = 113
        K9_VetPhoneLabel.Text = "Vet Phone"
        '
        'K9_VetPhoneTextBox
        '
        Me.K9_VetPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_VetPhone", True))
        Me.K9_VetPhoneTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_VetPhoneTextBox.Location = New System.Drawing.Point(440, 90)
        Me.K9_VetPhoneTextBox.Name = "K9_VetPhoneTextBox"
        Me.K9_VetPhoneTextBox.Size = New System.Drawing.Size(180, 20)
        Me.K9_VetPhoneTextBox.TabIndex = 13
        '
        'K9_StartDateLabel
        '
        K9_StartDateLabel.AutoSize = True
        K9_StartDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_StartDateLabel.Location = New System.Drawing.Point(330, 119)
        K9_StartDateLabel.Name = "K9_StartDateLabel"
        K9_StartDateLabel.Size = New System.Drawing.Size(100, 14)
        K9_StartDateLabel.TabIndex = 114
        K9_StartDateLabel.Text = "Start Date"
        '
        'K9_StartDateTextBox
        '
        Me.K9_StartDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_StartDate", True))
        Me.K9_StartDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_StartDateTextBox.Location = New System.Drawing.Point(440, 116)
        Me.K9_StartDateTextBox.Name = "K9_StartDateTextBox"
        Me.K9_StartDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.K9_StartDateTextBox.TabIndex = 14
        '
        'K9_RetireDateLabel
        '
        K9_RetireDateLabel.AutoSize = True
        K9_RetireDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_RetireDateLabel.Location = New System.Drawing.Point(330, 145)
        K9_RetireDateLabel.Name = "K9_RetireDateLabel"
        K9_RetireDateLabel.Size = New System.Drawing.Size(100, 14)
        K9_RetireDateLabel.TabIndex = 115
        K9_RetireDateLabel.Text = "Retire Date"
        '
        'K9_RetireDateTextBox
        '
        Me.K9_RetireDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_RetireDate", True))
        Me.K9_RetireDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_RetireDateTextBox.Location = New System.Drawing.Point(440, 142)
        Me.K9_RetireDateTextBox.Name = "K9_RetireDateTextBox"
        Me.K9_RetireDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.K9_RetireDateTextBox.TabIndex = 15
        '
        'K9_RtireReaseonLabel
        '
        K9_RtireReaseonLabel.AutoSize = True
        K9_RtireReaseonLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_RtireReaseonLabel.Location = New System.Drawing.Point(330, 171)
        K9_RtireReaseonLabel.Name = "K9_RtireReaseonLabel"
        K9_RtireReaseonLabel.Size = New System.Drawing.Size(100, 14)
        K9_RtireReaseonLabel.TabIndex = 116
        K9_RtireReaseonLabel.Text = "Retire Reason"
        '
        'K9_RtireReaseonTextBox
        '
        Me.K9_RtireReaseonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_RtireReaseon", True))
        Me.K9_RtireReaseonTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_RtireReaseonTextBox.Location = New System.Drawing.Point(440, 168)
        Me.K9_RtireReaseonTextBox.Name = "K9_RtireReaseonTextBox"
        Me.K9_RtireReaseonTextBox.Size = New System.Drawing.Size(240, 20)
        Me.K9_RtireReaseonTextBox.TabIndex = 16
        '
        'K9_AllergiesLabel
        '
        K9_AllergiesLabel.AutoSize = True
        K9_AllergiesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_AllergiesLabel.Location = New System.Drawing.Point(330, 197)
        K9_AllergiesLabel.Name = "K9_AllergiesLabel"
        K9_AllergiesLabel.Size = New System.Drawing.Size(100, 14)
        K9_AllergiesLabel.TabIndex = 117
        K9_AllergiesLabel.Text = "Allergies"
        '
        'K9_AllergiesTextBox
        '
        Me.K9_AllergiesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Allergies", True))
        Me.K9_AllergiesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_AllergiesTextBox.Location = New System.Drawing.Point(440, 194)
        Me.K9_AllergiesTextBox.Name = "K9_AllergiesTextBox"
        Me.K9_AllergiesTextBox.Size = New System.Drawing.Size(240, 20)
        Me.K9_AllergiesTextBox.TabIndex = 17
        '
        'K9_NotesLabel
        '
        K9_NotesLabel.AutoSize = True
        K9_NotesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        K9_NotesLabel.Location = New System.Drawing.Point(330, 223)
        K9_NotesLabel.Name = "K9_NotesLabel"
        K9_NotesLabel.Size = New System.Drawing.Size(100, 14)
        K9_NotesLabel.TabIndex = 118
        K9_NotesLabel.Text = "Notes"
        '
        'K9_NotesTextBox
        '
        Me.K9_NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.K9infoBindingSource, "K9_Notes", True))
        Me.K9_NotesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_NotesTextBox.Location = New System.Drawing.Point(440, 220)
        Me.K9_NotesTextBox.Multiline = True
        Me.K9_NotesTextBox.Name = "K9_NotesTextBox"
        Me.K9_NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.K9_NotesTextBox.Size = New System.Drawing.Size(240, 50)
        Me.K9_NotesTextBox.TabIndex = 18
        '
        'K9_FixedCheckBox
        '
        Me.K9_FixedCheckBox.AutoSize = True
        Me.K9_FixedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.K9infoBindingSource, "K9_Fixed", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.K9_FixedCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9_FixedCheckBox.Location = New System.Drawing.Point(230, 220)
        Me.K9_FixedCheckBox.Name = "K9_FixedCheckBox"
        Me.K9_FixedCheckBox.Size = New System.Drawing.Size(80, 20)
        Me.K9_FixedCheckBox.TabIndex = 19
        Me.K9_FixedCheckBox.Text = "Fixed"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ToolTip1
        '
        '
        'K9info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 486)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "K-9 Information"
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.K9infoBindingNavigator)
        Me.Name = "K9info"
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K9infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K9infoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.K9infoBindingNavigator.ResumeLayout(False)
        Me.K9infoBindingNavigator.PerformLayout()
        CType(Me.K9infoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents K9infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents K9infoTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.k9infoTableAdapter
    Friend WithEvents K9infoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAddK9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents K9infoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDeleteK9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents K9infoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K9_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9Info_TypeTrainingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_GenderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents K9_DOBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_POBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_IDnumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_KennelNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_ActiveComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents K9_TrainerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_TrainerPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_VetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_VetPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_StartDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_RetireDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_RtireReaseonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_AllergiesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents K9_FixedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
