<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vehicles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vehicles))
        Dim VEH_OwnerLabel As System.Windows.Forms.Label
        Dim VEH_OtherOperatorLabel As System.Windows.Forms.Label
        Dim VEH_LICnumLabel As System.Windows.Forms.Label
        Dim VEH_LICyearLabel As System.Windows.Forms.Label
        Dim VEH_YearLabel As System.Windows.Forms.Label
        Dim VEH_MakeLabel As System.Windows.Forms.Label
        Dim VEH_ModelLabel As System.Windows.Forms.Label
        Dim VEH_VINLabel As System.Windows.Forms.Label
        Dim VEH_Color1Label As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnFillStates = New System.Windows.Forms.Button()
        Me.btnPhotos = New System.Windows.Forms.Button()
        Me.btnSame = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.VEH_LICtypeComboBox = New System.Windows.Forms.ComboBox()
        Me.VehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.VEH_ModelComboBox = New System.Windows.Forms.ComboBox()
        Me.VEH_StyleComboBox = New System.Windows.Forms.ComboBox()
        Me.VEH_MakeComboBox = New System.Windows.Forms.ComboBox()
        Me.VEH_Color2ComboBox = New System.Windows.Forms.ComboBox()
        Me.VEH_Color1ComboBox = New System.Windows.Forms.ComboBox()
        Me.btnNameInsert2 = New System.Windows.Forms.Button()
        Me.btnNameInsert = New System.Windows.Forms.Button()
        Me.VEH_OwnerTextBox = New System.Windows.Forms.TextBox()
        Me.VEH_OtherOperatorTextBox = New System.Windows.Forms.TextBox()
        Me.VEH_LICnumTextBox = New System.Windows.Forms.TextBox()
        Me.VEH_LICstateComboBox = New System.Windows.Forms.ComboBox()
        Me.VEH_LICyearTextBox = New System.Windows.Forms.TextBox()
        Me.VEH_YearTextBox = New System.Windows.Forms.TextBox()
        Me.VEH_VINTextBox = New System.Windows.Forms.TextBox()
        Me.VEH_IDTextBox = New System.Windows.Forms.TextBox()
        Me.USE_IDTextBox = New System.Windows.Forms.TextBox()
        Me.VehiclesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha()
        Me.VehiclesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.btnNewVeh = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.VehiclesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.VehiclesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.vehiclesTableAdapter()
        VEH_OwnerLabel = New System.Windows.Forms.Label()
        VEH_OtherOperatorLabel = New System.Windows.Forms.Label()
        VEH_LICnumLabel = New System.Windows.Forms.Label()
        VEH_LICyearLabel = New System.Windows.Forms.Label()
        VEH_YearLabel = New System.Windows.Forms.Label()
        VEH_MakeLabel = New System.Windows.Forms.Label()
        VEH_ModelLabel = New System.Windows.Forms.Label()
        VEH_VINLabel = New System.Windows.Forms.Label()
        VEH_Color1Label = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.VehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehiclesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehiclesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VehiclesBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'VEH_OwnerLabel
        '
        VEH_OwnerLabel.AutoSize = True
        VEH_OwnerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_OwnerLabel.Location = New System.Drawing.Point(285, 101)
        VEH_OwnerLabel.Name = "VEH_OwnerLabel"
        VEH_OwnerLabel.Size = New System.Drawing.Size(41, 14)
        VEH_OwnerLabel.TabIndex = 4
        VEH_OwnerLabel.Text = "Owner"
        '
        'VEH_OtherOperatorLabel
        '
        VEH_OtherOperatorLabel.AutoSize = True
        VEH_OtherOperatorLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_OtherOperatorLabel.Location = New System.Drawing.Point(276, 127)
        VEH_OtherOperatorLabel.Name = "VEH_OtherOperatorLabel"
        VEH_OtherOperatorLabel.Size = New System.Drawing.Size(50, 14)
        VEH_OtherOperatorLabel.TabIndex = 6
        VEH_OtherOperatorLabel.Text = "Operator"
        '
        'VEH_LICnumLabel
        '
        VEH_LICnumLabel.AutoSize = True
        VEH_LICnumLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_LICnumLabel.Location = New System.Drawing.Point(24, 49)
        VEH_LICnumLabel.Name = "VEH_LICnumLabel"
        VEH_LICnumLabel.Size = New System.Drawing.Size(61, 14)
        VEH_LICnumLabel.TabIndex = 8
        VEH_LICnumLabel.Text = "Lic #/ State"
        '
        'VEH_LICyearLabel
        '
        VEH_LICyearLabel.AutoSize = True
        VEH_LICyearLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_LICyearLabel.Location = New System.Drawing.Point(13, 74)
        VEH_LICyearLabel.Name = "VEH_LICyearLabel"
        VEH_LICyearLabel.Size = New System.Drawing.Size(72, 14)
        VEH_LICyearLabel.TabIndex = 12
        VEH_LICyearLabel.Text = "Lic YR./ Type"
        '
        'VEH_YearLabel
        '
        VEH_YearLabel.AutoSize = True
        VEH_YearLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_YearLabel.Location = New System.Drawing.Point(10, 100)
        VEH_YearLabel.Name = "VEH_YearLabel"
        VEH_YearLabel.Size = New System.Drawing.Size(75, 14)
        VEH_YearLabel.TabIndex = 16
        VEH_YearLabel.Text = "Veh Yr./ Style"
        '
        'VEH_MakeLabel
        '
        VEH_MakeLabel.AutoSize = True
        VEH_MakeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_MakeLabel.Location = New System.Drawing.Point(53, 127)
        VEH_MakeLabel.Name = "VEH_MakeLabel"
        VEH_MakeLabel.Size = New System.Drawing.Size(32, 14)
        VEH_MakeLabel.TabIndex = 18
        VEH_MakeLabel.Text = "Make"
        '
        'VEH_ModelLabel
        '
        VEH_ModelLabel.AutoSize = True
        VEH_ModelLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_ModelLabel.Location = New System.Drawing.Point(50, 155)
        VEH_ModelLabel.Name = "VEH_ModelLabel"
        VEH_ModelLabel.Size = New System.Drawing.Size(35, 14)
        VEH_ModelLabel.TabIndex = 20
        VEH_ModelLabel.Text = "Model"
        '
        'VEH_VINLabel
        '
        VEH_VINLabel.AutoSize = True
        VEH_VINLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_VINLabel.Location = New System.Drawing.Point(302, 50)
        VEH_VINLabel.Name = "VEH_VINLabel"
        VEH_VINLabel.Size = New System.Drawing.Size(24, 14)
        VEH_VINLabel.TabIndex = 24
        VEH_VINLabel.Text = "VIN"
        '
        'VEH_Color1Label
        '
        VEH_Color1Label.AutoSize = True
        VEH_Color1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VEH_Color1Label.Location = New System.Drawing.Point(288, 76)
        VEH_Color1Label.Name = "VEH_Color1Label"
        VEH_Color1Label.Size = New System.Drawing.Size(38, 14)
        VEH_Color1Label.TabIndex = 26
        VEH_Color1Label.Text = "Colors"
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnFillStates)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnPhotos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnSame)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_LICtypeComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_ModelComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_StyleComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_MakeComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_Color2ComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_Color1ComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnNameInsert2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnNameInsert)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_OwnerLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_OwnerTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_OtherOperatorLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_OtherOperatorTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_LICnumLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_LICnumTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_LICstateComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_LICyearLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_LICyearTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_YearLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_YearTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_MakeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_ModelLabel)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_VINLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_VINTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(VEH_Color1Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.VEH_IDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.USE_IDTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.VehiclesDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(606, 433)
        Me.SplitContainer1.SplitterDistance = 214
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'btnFillStates
        '
        Me.btnFillStates.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFillStates.Location = New System.Drawing.Point(244, 45)
        Me.btnFillStates.Name = "btnFillStates"
        Me.btnFillStates.Size = New System.Drawing.Size(26, 22)
        Me.btnFillStates.TabIndex = 59
        Me.btnFillStates.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnFillStates, "Select from a list of international states including Mexico and Canada.")
        Me.btnFillStates.UseVisualStyleBackColor = True
        '
        'btnPhotos
        '
        Me.btnPhotos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhotos.ForeColor = System.Drawing.Color.Blue
        Me.btnPhotos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPhotos.Location = New System.Drawing.Point(517, 45)
        Me.btnPhotos.Name = "btnPhotos"
        Me.btnPhotos.Size = New System.Drawing.Size(59, 29)
        Me.btnPhotos.TabIndex = 58
        Me.btnPhotos.Text = "Files"
        Me.btnPhotos.UseVisualStyleBackColor = True
        '
        'btnSame
        '
        Me.btnSame.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSame.ForeColor = System.Drawing.Color.Blue
        Me.btnSame.Location = New System.Drawing.Point(347, 153)
        Me.btnSame.Name = "btnSame"
        Me.btnSame.Size = New System.Drawing.Size(229, 24)
        Me.btnSame.TabIndex = 53
        Me.btnSame.Text = "Operator same as owner"
        Me.btnSame.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(0, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(307, 14)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Listing of Vehicles connected to the currently selected Usage."
        '
        'VEH_LICtypeComboBox
        '
        Me.VEH_LICtypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VEH_LICtypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VEH_LICtypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_LICtype", True))
        Me.VEH_LICtypeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_LICtypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_LICtypeComboBox.FormattingEnabled = True
        Me.VEH_LICtypeComboBox.Location = New System.Drawing.Point(172, 71)
        Me.VEH_LICtypeComboBox.MaxDropDownItems = 15
        Me.VEH_LICtypeComboBox.MaxLength = 20
        Me.VEH_LICtypeComboBox.Name = "VEH_LICtypeComboBox"
        Me.VEH_LICtypeComboBox.Size = New System.Drawing.Size(98, 22)
        Me.VEH_LICtypeComboBox.TabIndex = 3
        '
        'VehiclesBindingSource
        '
        Me.VehiclesBindingSource.DataMember = "vehicles"
        Me.VehiclesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VEH_ModelComboBox
        '
        Me.VEH_ModelComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VEH_ModelComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VEH_ModelComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_Model", True))
        Me.VEH_ModelComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_ModelComboBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_ModelComboBox.FormattingEnabled = True
        Me.VEH_ModelComboBox.Location = New System.Drawing.Point(111, 152)
        Me.VEH_ModelComboBox.MaxDropDownItems = 15
        Me.VEH_ModelComboBox.MaxLength = 50
        Me.VEH_ModelComboBox.Name = "VEH_ModelComboBox"
        Me.VEH_ModelComboBox.Size = New System.Drawing.Size(159, 22)
        Me.VEH_ModelComboBox.TabIndex = 7
        '
        'VEH_StyleComboBox
        '
        Me.VEH_StyleComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VEH_StyleComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VEH_StyleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_Style", True))
        Me.VEH_StyleComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_StyleComboBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_StyleComboBox.FormattingEnabled = True
        Me.VEH_StyleComboBox.Location = New System.Drawing.Point(172, 97)
        Me.VEH_StyleComboBox.MaxDropDownItems = 15
        Me.VEH_StyleComboBox.MaxLength = 20
        Me.VEH_StyleComboBox.Name = "VEH_StyleComboBox"
        Me.VEH_StyleComboBox.Size = New System.Drawing.Size(98, 22)
        Me.VEH_StyleComboBox.TabIndex = 5
        '
        'VEH_MakeComboBox
        '
        Me.VEH_MakeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VEH_MakeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VEH_MakeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_Make", True))
        Me.VEH_MakeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_MakeComboBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_MakeComboBox.FormattingEnabled = True
        Me.VEH_MakeComboBox.Location = New System.Drawing.Point(111, 124)
        Me.VEH_MakeComboBox.MaxDropDownItems = 15
        Me.VEH_MakeComboBox.MaxLength = 50
        Me.VEH_MakeComboBox.Name = "VEH_MakeComboBox"
        Me.VEH_MakeComboBox.Size = New System.Drawing.Size(159, 22)
        Me.VEH_MakeComboBox.TabIndex = 6
        '
        'VEH_Color2ComboBox
        '
        Me.VEH_Color2ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VEH_Color2ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VEH_Color2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_Color2", True))
        Me.VEH_Color2ComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_Color2ComboBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_Color2ComboBox.FormattingEnabled = True
        Me.VEH_Color2ComboBox.Items.AddRange(New Object() {"Blk", "Blu", "Bro", "Gld", "Grn", "Gry", "Lbl", "Mar", "Ong", "Pnk", "Pur", "Red", "Sil", "Tan", "Tea", "Whi", "Yel"})
        Me.VEH_Color2ComboBox.Location = New System.Drawing.Point(424, 71)
        Me.VEH_Color2ComboBox.MaxDropDownItems = 15
        Me.VEH_Color2ComboBox.MaxLength = 10
        Me.VEH_Color2ComboBox.Name = "VEH_Color2ComboBox"
        Me.VEH_Color2ComboBox.Size = New System.Drawing.Size(66, 22)
        Me.VEH_Color2ComboBox.TabIndex = 10
        '
        'VEH_Color1ComboBox
        '
        Me.VEH_Color1ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VEH_Color1ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VEH_Color1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_Color1", True))
        Me.VEH_Color1ComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_Color1ComboBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_Color1ComboBox.FormattingEnabled = True
        Me.VEH_Color1ComboBox.Items.AddRange(New Object() {"Blk", "Blu", "Bro", "Gld", "Grn", "Gry", "Lbl", "Mar", "Ong", "Pnk", "Pur", "Red", "Sil", "Tan", "Tea", "Whi", "Yel"})
        Me.VEH_Color1ComboBox.Location = New System.Drawing.Point(347, 71)
        Me.VEH_Color1ComboBox.MaxDropDownItems = 15
        Me.VEH_Color1ComboBox.MaxLength = 10
        Me.VEH_Color1ComboBox.Name = "VEH_Color1ComboBox"
        Me.VEH_Color1ComboBox.Size = New System.Drawing.Size(71, 22)
        Me.VEH_Color1ComboBox.TabIndex = 9
        '
        'btnNameInsert2
        '
        Me.btnNameInsert2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNameInsert2.Image = My.Resources.Resources.ZoomHS
        Me.btnNameInsert2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNameInsert2.Location = New System.Drawing.Point(550, 122)
        Me.btnNameInsert2.Name = "btnNameInsert2"
        Me.btnNameInsert2.Size = New System.Drawing.Size(26, 22)
        Me.btnNameInsert2.TabIndex = 14
        Me.btnNameInsert2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnNameInsert2, "Click here to change the Operator's information.")
        Me.btnNameInsert2.UseVisualStyleBackColor = True
        '
        'btnNameInsert
        '
        Me.btnNameInsert.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNameInsert.Image = My.Resources.Resources.ZoomHS
        Me.btnNameInsert.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNameInsert.Location = New System.Drawing.Point(550, 96)
        Me.btnNameInsert.Name = "btnNameInsert"
        Me.btnNameInsert.Size = New System.Drawing.Size(26, 22)
        Me.btnNameInsert.TabIndex = 12
        Me.btnNameInsert.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnNameInsert, "Click here to change the owner's name information.")
        Me.btnNameInsert.UseVisualStyleBackColor = True
        '
        'VEH_OwnerTextBox
        '
        Me.VEH_OwnerTextBox.BackColor = System.Drawing.Color.White
        Me.VEH_OwnerTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VEH_OwnerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_Owner", True))
        Me.VEH_OwnerTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_OwnerTextBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_OwnerTextBox.Location = New System.Drawing.Point(347, 98)
        Me.VEH_OwnerTextBox.MaxLength = 25
        Me.VEH_OwnerTextBox.Name = "VEH_OwnerTextBox"
        Me.VEH_OwnerTextBox.Size = New System.Drawing.Size(197, 20)
        Me.VEH_OwnerTextBox.TabIndex = 11
        Me.VEH_OwnerTextBox.TabStop = False
        '
        'VEH_OtherOperatorTextBox
        '
        Me.VEH_OtherOperatorTextBox.BackColor = System.Drawing.Color.White
        Me.VEH_OtherOperatorTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VEH_OtherOperatorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_OtherOperator", True))
        Me.VEH_OtherOperatorTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_OtherOperatorTextBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_OtherOperatorTextBox.Location = New System.Drawing.Point(347, 124)
        Me.VEH_OtherOperatorTextBox.MaxLength = 25
        Me.VEH_OtherOperatorTextBox.Name = "VEH_OtherOperatorTextBox"
        Me.VEH_OtherOperatorTextBox.Size = New System.Drawing.Size(197, 20)
        Me.VEH_OtherOperatorTextBox.TabIndex = 13
        Me.VEH_OtherOperatorTextBox.TabStop = False
        '
        'VEH_LICnumTextBox
        '
        Me.VEH_LICnumTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VEH_LICnumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_LICnum", True))
        Me.VEH_LICnumTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_LICnumTextBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_LICnumTextBox.Location = New System.Drawing.Point(111, 46)
        Me.VEH_LICnumTextBox.MaxLength = 15
        Me.VEH_LICnumTextBox.Name = "VEH_LICnumTextBox"
        Me.VEH_LICnumTextBox.Size = New System.Drawing.Size(71, 20)
        Me.VEH_LICnumTextBox.TabIndex = 0
        '
        'VEH_LICstateComboBox
        '
        Me.VEH_LICstateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VEH_LICstateComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VEH_LICstateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_LICstate", True))
        Me.VEH_LICstateComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_LICstateComboBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_LICstateComboBox.FormattingEnabled = True
        Me.VEH_LICstateComboBox.Items.AddRange(New Object() {"AK", "AL", "AR", "AZ", "CA", "CO", "CT", "DE", "FL", "GA", "HI", "IA", "ID", "IL", "IN", "KS", "KY", "LA", "MA", "MD", "ME", "MI", "MN", "MO", "MS", "MT", "NC", "ND", "NE", "NH", "NJ", "NM", "NV", "NY", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VA", "VT", "WA", "WI", "WV", "WY"})
        Me.VEH_LICstateComboBox.Location = New System.Drawing.Point(188, 45)
        Me.VEH_LICstateComboBox.MaxDropDownItems = 15
        Me.VEH_LICstateComboBox.MaxLength = 2
        Me.VEH_LICstateComboBox.Name = "VEH_LICstateComboBox"
        Me.VEH_LICstateComboBox.Size = New System.Drawing.Size(54, 22)
        Me.VEH_LICstateComboBox.TabIndex = 1
        '
        'VEH_LICyearTextBox
        '
        Me.VEH_LICyearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_LICyear", True))
        Me.VEH_LICyearTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_LICyearTextBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_LICyearTextBox.Location = New System.Drawing.Point(111, 71)
        Me.VEH_LICyearTextBox.MaxLength = 4
        Me.VEH_LICyearTextBox.Name = "VEH_LICyearTextBox"
        Me.VEH_LICyearTextBox.Size = New System.Drawing.Size(55, 20)
        Me.VEH_LICyearTextBox.TabIndex = 2
        '
        'VEH_YearTextBox
        '
        Me.VEH_YearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_Year", True))
        Me.VEH_YearTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_YearTextBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_YearTextBox.Location = New System.Drawing.Point(111, 98)
        Me.VEH_YearTextBox.MaxLength = 4
        Me.VEH_YearTextBox.Name = "VEH_YearTextBox"
        Me.VEH_YearTextBox.Size = New System.Drawing.Size(55, 20)
        Me.VEH_YearTextBox.TabIndex = 4
        '
        'VEH_VINTextBox
        '
        Me.VEH_VINTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.VEH_VINTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_VIN", True))
        Me.VEH_VINTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_VINTextBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_VINTextBox.Location = New System.Drawing.Point(347, 47)
        Me.VEH_VINTextBox.MaxLength = 18
        Me.VEH_VINTextBox.Name = "VEH_VINTextBox"
        Me.VEH_VINTextBox.Size = New System.Drawing.Size(143, 20)
        Me.VEH_VINTextBox.TabIndex = 8
        '
        'VEH_IDTextBox
        '
        Me.VEH_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "VEH_ID", True))
        Me.VEH_IDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEH_IDTextBox.ForeColor = System.Drawing.Color.Black
        Me.VEH_IDTextBox.Location = New System.Drawing.Point(172, 46)
        Me.VEH_IDTextBox.Name = "VEH_IDTextBox"
        Me.VEH_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.VEH_IDTextBox.TabIndex = 1
        Me.VEH_IDTextBox.TabStop = False
        '
        'USE_IDTextBox
        '
        Me.USE_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehiclesBindingSource, "USE_ID", True))
        Me.USE_IDTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_IDTextBox.Location = New System.Drawing.Point(156, 46)
        Me.USE_IDTextBox.Name = "USE_IDTextBox"
        Me.USE_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.USE_IDTextBox.TabIndex = 3
        Me.USE_IDTextBox.TabStop = False
        '
        'VehiclesDataGridView
        '
        Me.VehiclesDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VehiclesDataGridView.AutoGenerateColumns = False
        Me.VehiclesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.VehiclesDataGridView.DataSource = Me.VehiclesBindingSource
        Me.VehiclesDataGridView.Location = New System.Drawing.Point(0, 3)
        Me.VehiclesDataGridView.Name = "VehiclesDataGridView"
        Me.VehiclesDataGridView.RowTemplate.Height = 24
        Me.VehiclesDataGridView.Size = New System.Drawing.Size(606, 212)
        Me.VehiclesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "VEH_LICnum"
        Me.DataGridViewTextBoxColumn5.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Lic #"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "VEH_LICstate"
        Me.DataGridViewTextBoxColumn6.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "State"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 35
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VEH_LICyear"
        Me.DataGridViewTextBoxColumn7.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Lic Yr"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "VEH_LICtype"
        Me.DataGridViewTextBoxColumn8.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Lic Type"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 75
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "VEH_Year"
        Me.DataGridViewTextBoxColumn9.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Veh Yr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "VEH_Make"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Make"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "VEH_Model"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VEH_Owner"
        Me.DataGridViewTextBoxColumn3.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Owner"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VEH_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "VEH_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "USE_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "USE_ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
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
        'VehiclesBindingNavigator
        '
        Me.VehiclesBindingNavigator.AddNewItem = Nothing
        Me.VehiclesBindingNavigator.BindingSource = Me.VehiclesBindingSource
        Me.VehiclesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VehiclesBindingNavigator.DeleteItem = Nothing
        Me.VehiclesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.btnNewVeh, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.VehiclesBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDelete, Me.BindingNavigatorSeparator2})
        Me.VehiclesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VehiclesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VehiclesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VehiclesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VehiclesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VehiclesBindingNavigator.Name = "VehiclesBindingNavigator"
        Me.VehiclesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VehiclesBindingNavigator.Size = New System.Drawing.Size(606, 25)
        Me.VehiclesBindingNavigator.TabIndex = 1
        Me.VehiclesBindingNavigator.Text = "BindingNavigator1"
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
        'btnNewVeh
        '
        Me.btnNewVeh.Enabled = False
        Me.btnNewVeh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewVeh.ForeColor = System.Drawing.Color.Blue
        Me.btnNewVeh.Image = CType(resources.GetObject("btnNewVeh.Image"), System.Drawing.Image)
        Me.btnNewVeh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewVeh.Name = "btnNewVeh"
        Me.btnNewVeh.Size = New System.Drawing.Size(119, 22)
        Me.btnNewVeh.Text = "Add New Vehicle"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        'VehiclesBindingNavigatorSaveItem
        '
        Me.VehiclesBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehiclesBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.VehiclesBindingNavigatorSaveItem.Image = CType(resources.GetObject("VehiclesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VehiclesBindingNavigatorSaveItem.Name = "VehiclesBindingNavigatorSaveItem"
        Me.VehiclesBindingNavigatorSaveItem.Size = New System.Drawing.Size(83, 22)
        Me.VehiclesBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.btnDelete.Size = New System.Drawing.Size(63, 22)
        Me.btnDelete.Text = "Delete"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'VehiclesTableAdapter
        '
        Me.VehiclesTableAdapter.ClearBeforeFill = True
        '
        'Vehicles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 433)
        Me.ControlBox = False
        Me.Controls.Add(Me.VehiclesBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Vehicles"
        Me.Text = "Vehicles"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.VehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehiclesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehiclesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VehiclesBindingNavigator.ResumeLayout(False)
        Me.VehiclesBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents VehiclesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehiclesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.vehiclesTableAdapter
    Friend WithEvents VehiclesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VehiclesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VehiclesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnNewVeh As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents VEH_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USE_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VEH_OwnerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VEH_OtherOperatorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VEH_LICnumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VEH_LICstateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VEH_LICyearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VEH_YearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VEH_VINTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnNameInsert2 As System.Windows.Forms.Button
    Friend WithEvents btnNameInsert As System.Windows.Forms.Button
    Friend WithEvents VEH_Color2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VEH_Color1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VEH_MakeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VEH_LICtypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VEH_ModelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VEH_StyleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnSame As System.Windows.Forms.Button
    Friend WithEvents btnPhotos As System.Windows.Forms.Button
    Friend WithEvents btnFillStates As System.Windows.Forms.Button
End Class
