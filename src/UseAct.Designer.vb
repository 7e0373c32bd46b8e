<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UseAct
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
        Me.components = New System.ComponentModel.Container
        Dim UseAct_SearchEvalLabel As System.Windows.Forms.Label
        Dim UseAct_IndicateEvalLabel As System.Windows.Forms.Label
        Dim UseAct_DifficultyEvalLabel As System.Windows.Forms.Label
        Dim UseAct_TrackDistFtLabel As System.Windows.Forms.Label
        Dim UseAct_TrackScentItemLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim UseAct_TypeLabel As System.Windows.Forms.Label
        Dim UseAct_FindTypeLabel As System.Windows.Forms.Label
        Dim UseAct_PropertyNumLabel As System.Windows.Forms.Label
        Dim UseAct_WgtLabel As System.Windows.Forms.Label
        Dim UseAct_WgtLbsLabel As System.Windows.Forms.Label
        Dim UseAct_ValueLabel As System.Windows.Forms.Label
        Dim UseAct_LocTypeLabel As System.Windows.Forms.Label
        Dim UseAct_JailLocLabel As System.Windows.Forms.Label
        Dim UseAct_NotesLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.UsageactsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.UsageactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnNewAct = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.UsageactsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteAct = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.UseAct_IDTextBox = New System.Windows.Forms.TextBox
        Me.USE_IDTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_DateTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_AmountTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_TypeTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_FindTypeTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_PropertyNumTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_WgtTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_WgtUnitComboBox = New System.Windows.Forms.ComboBox
        Me.UseAct_WgtLbsTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_ValueTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_LocTypeTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_JailLocTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_NotesTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_ProperReleaseCheckBox = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.UsageactsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.usageactsTableAdapter
        Me.BtnBeginEdit = New System.Windows.Forms.Button
        Me.UseAct_SearchEvalTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_IndicateEvalTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_DifficultyEvalTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_TrackDistFtTextBox = New System.Windows.Forms.TextBox
        Me.UseAct_TrackScentItemUsedCheckBox = New System.Windows.Forms.CheckBox
        Me.UseAct_TrackScentItemTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.UseAct_TrackDistTypeComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.wgtHelp = New System.Windows.Forms.LinkLabel
        UseAct_SearchEvalLabel = New System.Windows.Forms.Label
        UseAct_IndicateEvalLabel = New System.Windows.Forms.Label
        UseAct_DifficultyEvalLabel = New System.Windows.Forms.Label
        UseAct_TrackDistFtLabel = New System.Windows.Forms.Label
        UseAct_TrackScentItemLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        UseAct_TypeLabel = New System.Windows.Forms.Label
        UseAct_FindTypeLabel = New System.Windows.Forms.Label
        UseAct_PropertyNumLabel = New System.Windows.Forms.Label
        UseAct_WgtLabel = New System.Windows.Forms.Label
        UseAct_WgtLbsLabel = New System.Windows.Forms.Label
        UseAct_ValueLabel = New System.Windows.Forms.Label
        UseAct_LocTypeLabel = New System.Windows.Forms.Label
        UseAct_JailLocLabel = New System.Windows.Forms.Label
        UseAct_NotesLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.UsageactsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsageactsBindingNavigator.SuspendLayout()
        CType(Me.UsageactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UseAct_SearchEvalLabel
        '
        UseAct_SearchEvalLabel.AutoSize = True
        UseAct_SearchEvalLabel.Location = New System.Drawing.Point(16, 45)
        UseAct_SearchEvalLabel.Name = "UseAct_SearchEvalLabel"
        UseAct_SearchEvalLabel.Size = New System.Drawing.Size(101, 14)
        UseAct_SearchEvalLabel.Text = "Search Evaluation *"
        '
        'UseAct_IndicateEvalLabel
        '
        UseAct_IndicateEvalLabel.AutoSize = True
        UseAct_IndicateEvalLabel.Location = New System.Drawing.Point(14, 71)
        UseAct_IndicateEvalLabel.Name = "UseAct_IndicateEvalLabel"
        UseAct_IndicateEvalLabel.Size = New System.Drawing.Size(103, 14)
        UseAct_IndicateEvalLabel.Text = "Indicate Evaluation *"
        '
        'UseAct_DifficultyEvalLabel
        '
        UseAct_DifficultyEvalLabel.AutoSize = True
        UseAct_DifficultyEvalLabel.Location = New System.Drawing.Point(27, 18)
        UseAct_DifficultyEvalLabel.Name = "UseAct_DifficultyEvalLabel"
        UseAct_DifficultyEvalLabel.Size = New System.Drawing.Size(90, 14)
        UseAct_DifficultyEvalLabel.Text = "Difficulty Factor *"
        '
        'UseAct_TrackDistFtLabel
        '
        UseAct_TrackDistFtLabel.AutoSize = True
        UseAct_TrackDistFtLabel.ForeColor = System.Drawing.Color.Black
        UseAct_TrackDistFtLabel.Location = New System.Drawing.Point(11, 46)
        UseAct_TrackDistFtLabel.Name = "UseAct_TrackDistFtLabel"
        UseAct_TrackDistFtLabel.Size = New System.Drawing.Size(79, 14)
        UseAct_TrackDistFtLabel.Text = "Track Distance"
        '
        'UseAct_TrackScentItemLabel
        '
        UseAct_TrackScentItemLabel.AutoSize = True
        UseAct_TrackScentItemLabel.ForeColor = System.Drawing.Color.Black
        UseAct_TrackScentItemLabel.Location = New System.Drawing.Point(115, 21)
        UseAct_TrackScentItemLabel.Name = "UseAct_TrackScentItemLabel"
        UseAct_TrackScentItemLabel.Size = New System.Drawing.Size(57, 14)
        UseAct_TrackScentItemLabel.Text = "Scent item"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(175, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(70, 14)
        Label1.Text = "Distance Unit"
        '
        'UseAct_TypeLabel
        '
        UseAct_TypeLabel.AutoSize = True
        UseAct_TypeLabel.Location = New System.Drawing.Point(28, 93)
        UseAct_TypeLabel.Name = "UseAct_TypeLabel"
        UseAct_TypeLabel.Size = New System.Drawing.Size(107, 14)
        UseAct_TypeLabel.Text = "Usage Activity Type *"
        '
        'UseAct_FindTypeLabel
        '
        UseAct_FindTypeLabel.AutoSize = True
        UseAct_FindTypeLabel.Location = New System.Drawing.Point(54, 119)
        UseAct_FindTypeLabel.Name = "UseAct_FindTypeLabel"
        UseAct_FindTypeLabel.Size = New System.Drawing.Size(81, 14)
        UseAct_FindTypeLabel.Text = "Item/ Find Type"
        '
        'UseAct_PropertyNumLabel
        '
        UseAct_PropertyNumLabel.AutoSize = True
        UseAct_PropertyNumLabel.Location = New System.Drawing.Point(80, 147)
        UseAct_PropertyNumLabel.Name = "UseAct_PropertyNumLabel"
        UseAct_PropertyNumLabel.Size = New System.Drawing.Size(55, 14)
        UseAct_PropertyNumLabel.Text = "Property #"
        '
        'UseAct_WgtLabel
        '
        UseAct_WgtLabel.AutoSize = True
        UseAct_WgtLabel.Location = New System.Drawing.Point(30, 175)
        UseAct_WgtLabel.Name = "UseAct_WgtLabel"
        UseAct_WgtLabel.Size = New System.Drawing.Size(105, 14)
        UseAct_WgtLabel.Text = "Substance Wgt/ Unit"
        '
        'UseAct_WgtLbsLabel
        '
        UseAct_WgtLbsLabel.AutoSize = True
        UseAct_WgtLbsLabel.Location = New System.Drawing.Point(47, 202)
        UseAct_WgtLbsLabel.Name = "UseAct_WgtLbsLabel"
        UseAct_WgtLbsLabel.Size = New System.Drawing.Size(88, 14)
        UseAct_WgtLbsLabel.Text = "Lbs./ Lbs Portion"
        '
        'UseAct_ValueLabel
        '
        UseAct_ValueLabel.AutoSize = True
        UseAct_ValueLabel.Location = New System.Drawing.Point(71, 227)
        UseAct_ValueLabel.Name = "UseAct_ValueLabel"
        UseAct_ValueLabel.Size = New System.Drawing.Size(64, 14)
        UseAct_ValueLabel.Text = "Dollar Value"
        '
        'UseAct_LocTypeLabel
        '
        UseAct_LocTypeLabel.AutoSize = True
        UseAct_LocTypeLabel.Location = New System.Drawing.Point(52, 253)
        UseAct_LocTypeLabel.Name = "UseAct_LocTypeLabel"
        UseAct_LocTypeLabel.Size = New System.Drawing.Size(83, 14)
        UseAct_LocTypeLabel.Text = "Location Code *"
        '
        'UseAct_JailLocLabel
        '
        UseAct_JailLocLabel.AutoSize = True
        UseAct_JailLocLabel.Location = New System.Drawing.Point(15, 279)
        UseAct_JailLocLabel.Name = "UseAct_JailLocLabel"
        UseAct_JailLocLabel.Size = New System.Drawing.Size(120, 14)
        UseAct_JailLocLabel.Text = "Overall Search Results"
        '
        'UseAct_NotesLabel
        '
        UseAct_NotesLabel.AutoSize = True
        UseAct_NotesLabel.Location = New System.Drawing.Point(61, 340)
        UseAct_NotesLabel.Name = "UseAct_NotesLabel"
        UseAct_NotesLabel.Size = New System.Drawing.Size(74, 14)
        UseAct_NotesLabel.Text = "Activity Notes"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(70, 68)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(65, 14)
        Label2.Text = "Unit Amount"
        '
        'UsageactsBindingNavigator
        '
        Me.UsageactsBindingNavigator.AddNewItem = Nothing
        Me.UsageactsBindingNavigator.BindingSource = Me.UsageactsBindingSource
        Me.UsageactsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UsageactsBindingNavigator.DeleteItem = Nothing
        Me.UsageactsBindingNavigator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsageactsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnNewAct, Me.BindingNavigatorSeparator2, Me.UsageactsBindingNavigatorSaveItem, Me.BindingNavigatorSeparator, Me.btnDeleteAct, Me.BindingNavigatorSeparator1})
        Me.UsageactsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UsageactsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UsageactsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UsageactsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UsageactsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UsageactsBindingNavigator.Name = "UsageactsBindingNavigator"
        Me.UsageactsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UsageactsBindingNavigator.Size = New System.Drawing.Size(705, 25)
        Me.UsageactsBindingNavigator.TabIndex = 30
        Me.UsageactsBindingNavigator.Text = "BindingNavigator1"
        '
        'UsageactsBindingSource
        '
        Me.UsageactsBindingSource.DataMember = "usageacts"
        Me.UsageactsBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'btnExit
        '
        Me.btnExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Image = Global.WELDEFEN.My.Resources.Resources.Close
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Text = "Clos&e"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Move last"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Move next"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 22)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Move previous"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Move first"
        '
        'btnNewAct
        '
        Me.btnNewAct.ForeColor = System.Drawing.Color.Blue
        Me.btnNewAct.Name = "btnNewAct"
        Me.btnNewAct.Text = "Add New Activity"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'UsageactsBindingNavigatorSaveItem
        '
        Me.UsageactsBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.UsageactsBindingNavigatorSaveItem.Name = "UsageactsBindingNavigatorSaveItem"
        Me.UsageactsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'btnDeleteAct
        '
        Me.btnDeleteAct.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteAct.Name = "btnDeleteAct"
        Me.btnDeleteAct.Text = "Delete"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'UseAct_IDTextBox
        '
        Me.UseAct_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_ID", True))
        Me.UseAct_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseAct_IDTextBox.Location = New System.Drawing.Point(311, 91)
        Me.UseAct_IDTextBox.Name = "UseAct_IDTextBox"
        Me.UseAct_IDTextBox.ReadOnly = True
        Me.UseAct_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.UseAct_IDTextBox.TabStop = False
        '
        'USE_IDTextBox
        '
        Me.USE_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "USE_ID", True))
        Me.USE_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USE_IDTextBox.Location = New System.Drawing.Point(326, 91)
        Me.USE_IDTextBox.Name = "USE_IDTextBox"
        Me.USE_IDTextBox.ReadOnly = True
        Me.USE_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.USE_IDTextBox.TabStop = False
        '
        'UseAct_DateTextBox
        '
        Me.UseAct_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_Date", True))
        Me.UseAct_DateTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseAct_DateTextBox.Location = New System.Drawing.Point(342, 91)
        Me.UseAct_DateTextBox.Name = "UseAct_DateTextBox"
        Me.UseAct_DateTextBox.ReadOnly = True
        Me.UseAct_DateTextBox.Size = New System.Drawing.Size(10, 18)
        Me.UseAct_DateTextBox.TabStop = False
        '
        'UseAct_AmountTextBox
        '
        Me.UseAct_AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_Amount", True))
        Me.UseAct_AmountTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseAct_AmountTextBox.Location = New System.Drawing.Point(165, 64)
        Me.UseAct_AmountTextBox.Name = "UseAct_AmountTextBox"
        Me.UseAct_AmountTextBox.Size = New System.Drawing.Size(69, 21)
        Me.UseAct_AmountTextBox.TabIndex = 1
        '
        'UseAct_TypeTextBox
        '
        Me.UseAct_TypeTextBox.BackColor = System.Drawing.Color.White
        Me.UseAct_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_Type", True))
        Me.UseAct_TypeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseAct_TypeTextBox.Location = New System.Drawing.Point(165, 90)
        Me.UseAct_TypeTextBox.MaxLength = 50
        Me.UseAct_TypeTextBox.Name = "UseAct_TypeTextBox"
        Me.UseAct_TypeTextBox.ReadOnly = True
        Me.UseAct_TypeTextBox.Size = New System.Drawing.Size(203, 21)
        Me.UseAct_TypeTextBox.TabIndex = 2
        '
        'UseAct_FindTypeTextBox
        '
        Me.UseAct_FindTypeTextBox.BackColor = System.Drawing.Color.White
        Me.UseAct_FindTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_FindType", True))
        Me.UseAct_FindTypeTextBox.Location = New System.Drawing.Point(165, 117)
        Me.UseAct_FindTypeTextBox.MaxLength = 30
        Me.UseAct_FindTypeTextBox.Name = "UseAct_FindTypeTextBox"
        Me.UseAct_FindTypeTextBox.ReadOnly = True
        Me.UseAct_FindTypeTextBox.Size = New System.Drawing.Size(203, 20)
        Me.UseAct_FindTypeTextBox.TabIndex = 3
        '
        'UseAct_PropertyNumTextBox
        '
        Me.UseAct_PropertyNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_PropertyNum", True))
        Me.UseAct_PropertyNumTextBox.Location = New System.Drawing.Point(165, 144)
        Me.UseAct_PropertyNumTextBox.MaxLength = 50
        Me.UseAct_PropertyNumTextBox.Name = "UseAct_PropertyNumTextBox"
        Me.UseAct_PropertyNumTextBox.Size = New System.Drawing.Size(171, 20)
        Me.UseAct_PropertyNumTextBox.TabIndex = 4
        '
        'UseAct_WgtTextBox
        '
        Me.UseAct_WgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_Wgt", True))
        Me.UseAct_WgtTextBox.Location = New System.Drawing.Point(165, 172)
        Me.UseAct_WgtTextBox.Name = "UseAct_WgtTextBox"
        Me.UseAct_WgtTextBox.Size = New System.Drawing.Size(69, 20)
        Me.UseAct_WgtTextBox.TabIndex = 5
        Me.UseAct_WgtTextBox.Text = "0"
        '
        'UseAct_WgtUnitComboBox
        '
        Me.UseAct_WgtUnitComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.UseAct_WgtUnitComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UseAct_WgtUnitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_WgtUnit", True))
        Me.UseAct_WgtUnitComboBox.FormattingEnabled = True
        Me.UseAct_WgtUnitComboBox.Items.AddRange(New Object() {"GM(S)", "KILO(S)", "LBS", "ML.", "OZ.", "DROP(S)"})
        Me.UseAct_WgtUnitComboBox.Location = New System.Drawing.Point(240, 171)
        Me.UseAct_WgtUnitComboBox.MaxLength = 20
        Me.UseAct_WgtUnitComboBox.Name = "UseAct_WgtUnitComboBox"
        Me.UseAct_WgtUnitComboBox.Size = New System.Drawing.Size(96, 22)
        Me.UseAct_WgtUnitComboBox.TabIndex = 6
        '
        'UseAct_WgtLbsTextBox
        '
        Me.UseAct_WgtLbsTextBox.BackColor = System.Drawing.Color.White
        Me.UseAct_WgtLbsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_WgtLbs", True))
        Me.UseAct_WgtLbsTextBox.Location = New System.Drawing.Point(165, 198)
        Me.UseAct_WgtLbsTextBox.Name = "UseAct_WgtLbsTextBox"
        Me.UseAct_WgtLbsTextBox.ReadOnly = True
        Me.UseAct_WgtLbsTextBox.Size = New System.Drawing.Size(74, 20)
        Me.UseAct_WgtLbsTextBox.TabStop = False
        '
        'UseAct_ValueTextBox
        '
        Me.UseAct_ValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_Value", True))
        Me.UseAct_ValueTextBox.Location = New System.Drawing.Point(165, 223)
        Me.UseAct_ValueTextBox.Name = "UseAct_ValueTextBox"
        Me.UseAct_ValueTextBox.Size = New System.Drawing.Size(74, 20)
        Me.UseAct_ValueTextBox.TabIndex = 7
        '
        'UseAct_LocTypeTextBox
        '
        Me.UseAct_LocTypeTextBox.BackColor = System.Drawing.Color.White
        Me.UseAct_LocTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_LocType", True))
        Me.UseAct_LocTypeTextBox.Location = New System.Drawing.Point(165, 249)
        Me.UseAct_LocTypeTextBox.MaxLength = 30
        Me.UseAct_LocTypeTextBox.Name = "UseAct_LocTypeTextBox"
        Me.UseAct_LocTypeTextBox.ReadOnly = True
        Me.UseAct_LocTypeTextBox.Size = New System.Drawing.Size(171, 20)
        Me.UseAct_LocTypeTextBox.TabIndex = 8
        '
        'UseAct_JailLocTextBox
        '
        Me.UseAct_JailLocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_JailLoc", True))
        Me.UseAct_JailLocTextBox.Location = New System.Drawing.Point(165, 275)
        Me.UseAct_JailLocTextBox.MaxLength = 50
        Me.UseAct_JailLocTextBox.Name = "UseAct_JailLocTextBox"
        Me.UseAct_JailLocTextBox.Size = New System.Drawing.Size(171, 20)
        Me.UseAct_JailLocTextBox.TabIndex = 9
        '
        'UseAct_NotesTextBox
        '
        Me.UseAct_NotesTextBox.AcceptsReturn = True
        Me.UseAct_NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_Notes", True))
        Me.UseAct_NotesTextBox.Location = New System.Drawing.Point(165, 328)
        Me.UseAct_NotesTextBox.MaxLength = 150
        Me.UseAct_NotesTextBox.Multiline = True
        Me.UseAct_NotesTextBox.Name = "UseAct_NotesTextBox"
        Me.UseAct_NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UseAct_NotesTextBox.Size = New System.Drawing.Size(525, 40)
        Me.UseAct_NotesTextBox.TabIndex = 14
        '
        'UseAct_ProperReleaseCheckBox
        '
        Me.UseAct_ProperReleaseCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UsageactsBindingSource, "UseAct_ProperRelease", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.UseAct_ProperReleaseCheckBox.DataBindings("Checked").DataSourceNullValue = False
        Me.UseAct_ProperReleaseCheckBox.Location = New System.Drawing.Point(516, 44)
        Me.UseAct_ProperReleaseCheckBox.Name = "UseAct_ProperReleaseCheckBox"
        Me.UseAct_ProperReleaseCheckBox.Size = New System.Drawing.Size(135, 26)
        Me.UseAct_ProperReleaseCheckBox.TabIndex = 10
        Me.UseAct_ProperReleaseCheckBox.Text = "Properly Released Bite"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(20, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(245, 14)
        Me.Label10.Text = "Add/ Edit or Delete Usage Activities here. "
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'UsageactsTableAdapter
        '
        Me.UsageactsTableAdapter.ClearBeforeFill = True
        '
        'BtnBeginEdit
        '
        Me.BtnBeginEdit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBeginEdit.ForeColor = System.Drawing.Color.Blue
        Me.BtnBeginEdit.Location = New System.Drawing.Point(245, 62)
        Me.BtnBeginEdit.Name = "BtnBeginEdit"
        Me.BtnBeginEdit.Size = New System.Drawing.Size(123, 25)
        Me.BtnBeginEdit.TabIndex = 0
        Me.BtnBeginEdit.Text = "Begin Editing"
        Me.BtnBeginEdit.UseVisualStyleBackColor = True
        '
        'UseAct_SearchEvalTextBox
        '
        Me.UseAct_SearchEvalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_SearchEval", True))
        Me.UseAct_SearchEvalTextBox.Location = New System.Drawing.Point(141, 42)
        Me.UseAct_SearchEvalTextBox.Name = "UseAct_SearchEvalTextBox"
        Me.UseAct_SearchEvalTextBox.Size = New System.Drawing.Size(32, 20)
        Me.UseAct_SearchEvalTextBox.TabIndex = 1
        '
        'UseAct_IndicateEvalTextBox
        '
        Me.UseAct_IndicateEvalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_IndicateEval", True))
        Me.UseAct_IndicateEvalTextBox.Location = New System.Drawing.Point(141, 68)
        Me.UseAct_IndicateEvalTextBox.Name = "UseAct_IndicateEvalTextBox"
        Me.UseAct_IndicateEvalTextBox.Size = New System.Drawing.Size(31, 20)
        Me.UseAct_IndicateEvalTextBox.TabIndex = 2
        '
        'UseAct_DifficultyEvalTextBox
        '
        Me.UseAct_DifficultyEvalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_DifficultyEval", True))
        Me.UseAct_DifficultyEvalTextBox.Location = New System.Drawing.Point(141, 16)
        Me.UseAct_DifficultyEvalTextBox.Name = "UseAct_DifficultyEvalTextBox"
        Me.UseAct_DifficultyEvalTextBox.Size = New System.Drawing.Size(32, 20)
        Me.UseAct_DifficultyEvalTextBox.TabIndex = 0
        '
        'UseAct_TrackDistFtTextBox
        '
        Me.UseAct_TrackDistFtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_TrackDistFt", True))
        Me.UseAct_TrackDistFtTextBox.Location = New System.Drawing.Point(110, 43)
        Me.UseAct_TrackDistFtTextBox.Name = "UseAct_TrackDistFtTextBox"
        Me.UseAct_TrackDistFtTextBox.Size = New System.Drawing.Size(51, 20)
        Me.UseAct_TrackDistFtTextBox.TabIndex = 2
        '
        'UseAct_TrackScentItemUsedCheckBox
        '
        Me.UseAct_TrackScentItemUsedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UsageactsBindingSource, "UseAct_TrackScentItemUsed", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.UseAct_TrackScentItemUsedCheckBox.DataBindings("Checked").DataSourceNullValue = False
        Me.UseAct_TrackScentItemUsedCheckBox.ForeColor = System.Drawing.Color.Black
        Me.UseAct_TrackScentItemUsedCheckBox.Location = New System.Drawing.Point(7, 17)
        Me.UseAct_TrackScentItemUsedCheckBox.Name = "UseAct_TrackScentItemUsedCheckBox"
        Me.UseAct_TrackScentItemUsedCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.UseAct_TrackScentItemUsedCheckBox.TabIndex = 0
        Me.UseAct_TrackScentItemUsedCheckBox.Text = "Scent item used"
        '
        'UseAct_TrackScentItemTextBox
        '
        Me.UseAct_TrackScentItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_TrackScentItem", True))
        Me.UseAct_TrackScentItemTextBox.Location = New System.Drawing.Point(178, 18)
        Me.UseAct_TrackScentItemTextBox.MaxLength = 50
        Me.UseAct_TrackScentItemTextBox.Name = "UseAct_TrackScentItemTextBox"
        Me.UseAct_TrackScentItemTextBox.Size = New System.Drawing.Size(133, 20)
        Me.UseAct_TrackScentItemTextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.UseAct_TrackDistTypeComboBox)
        Me.GroupBox1.Controls.Add(Me.UseAct_TrackScentItemUsedCheckBox)
        Me.GroupBox1.Controls.Add(Me.UseAct_TrackScentItemTextBox)
        Me.GroupBox1.Controls.Add(UseAct_TrackDistFtLabel)
        Me.GroupBox1.Controls.Add(UseAct_TrackScentItemLabel)
        Me.GroupBox1.Controls.Add(Me.UseAct_TrackDistFtTextBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(374, 142)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 70)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tracking Specific Information"
        '
        'UseAct_TrackDistTypeComboBox
        '
        Me.UseAct_TrackDistTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsageactsBindingSource, "UseAct_TrackDistType", True))
        Me.UseAct_TrackDistTypeComboBox.FormattingEnabled = True
        Me.UseAct_TrackDistTypeComboBox.Items.AddRange(New Object() {"FT", "MI", "YD", "KM", "M"})
        Me.UseAct_TrackDistTypeComboBox.Location = New System.Drawing.Point(265, 43)
        Me.UseAct_TrackDistTypeComboBox.MaxLength = 25
        Me.UseAct_TrackDistTypeComboBox.Name = "UseAct_TrackDistTypeComboBox"
        Me.UseAct_TrackDistTypeComboBox.Size = New System.Drawing.Size(46, 22)
        Me.UseAct_TrackDistTypeComboBox.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UseAct_DifficultyEvalTextBox)
        Me.GroupBox2.Controls.Add(Me.UseAct_SearchEvalTextBox)
        Me.GroupBox2.Controls.Add(UseAct_SearchEvalLabel)
        Me.GroupBox2.Controls.Add(UseAct_DifficultyEvalLabel)
        Me.GroupBox2.Controls.Add(UseAct_IndicateEvalLabel)
        Me.GroupBox2.Controls.Add(Me.UseAct_IndicateEvalTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(508, 224)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 93)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Utah Post Ratings (Optional)"
        '
        'wgtHelp
        '
        Me.wgtHelp.AutoSize = True
        Me.wgtHelp.Location = New System.Drawing.Point(3, 174)
        Me.wgtHelp.Name = "wgtHelp"
        Me.wgtHelp.Size = New System.Drawing.Size(28, 14)
        Me.wgtHelp.TabIndex = 31
        Me.wgtHelp.TabStop = True
        Me.wgtHelp.Text = "Help"
        '
        'UseAct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(705, 377)
        Me.ControlBox = False
        Me.Controls.Add(Me.wgtHelp)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UseAct_AmountTextBox)
        Me.Controls.Add(Me.BtnBeginEdit)
        Me.Controls.Add(Me.UseAct_TypeTextBox)
        Me.Controls.Add(Me.UseAct_FindTypeTextBox)
        Me.Controls.Add(Me.UseAct_PropertyNumTextBox)
        Me.Controls.Add(Me.UseAct_WgtTextBox)
        Me.Controls.Add(Me.UseAct_WgtUnitComboBox)
        Me.Controls.Add(Me.UseAct_WgtLbsTextBox)
        Me.Controls.Add(Me.UseAct_ValueTextBox)
        Me.Controls.Add(Me.UseAct_LocTypeTextBox)
        Me.Controls.Add(Me.UseAct_JailLocTextBox)
        Me.Controls.Add(Me.UseAct_NotesTextBox)
        Me.Controls.Add(Me.UseAct_ProperReleaseCheckBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Label2)
        Me.Controls.Add(UseAct_TypeLabel)
        Me.Controls.Add(UseAct_FindTypeLabel)
        Me.Controls.Add(UseAct_PropertyNumLabel)
        Me.Controls.Add(UseAct_WgtLabel)
        Me.Controls.Add(UseAct_WgtLbsLabel)
        Me.Controls.Add(UseAct_ValueLabel)
        Me.Controls.Add(UseAct_LocTypeLabel)
        Me.Controls.Add(UseAct_JailLocLabel)
        Me.Controls.Add(UseAct_NotesLabel)
        Me.Controls.Add(Me.USE_IDTextBox)
        Me.Controls.Add(Me.UseAct_IDTextBox)
        Me.Controls.Add(Me.UseAct_DateTextBox)
        Me.Controls.Add(Me.UsageactsBindingNavigator)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UseAct"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "K-9 Usage Activities"
        CType(Me.UsageactsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UsageactsBindingNavigator.ResumeLayout(False)
        Me.UsageactsBindingNavigator.PerformLayout()
        CType(Me.UsageactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents UsageactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsageactsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.usageactsTableAdapter
    Friend WithEvents UsageactsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UsageactsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNewAct As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteAct As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents UseAct_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USE_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_FindTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_PropertyNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_WgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_WgtUnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UseAct_WgtLbsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_LocTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_JailLocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_ProperReleaseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents BtnBeginEdit As System.Windows.Forms.Button
    Friend WithEvents UseAct_DifficultyEvalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_IndicateEvalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_SearchEvalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_TrackDistFtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_TrackScentItemUsedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UseAct_TrackScentItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseAct_TrackDistTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents wgtHelp As System.Windows.Forms.LinkLabel
End Class
