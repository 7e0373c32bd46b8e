<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TngActs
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
        Dim TngAct_SearchEvalLabel As System.Windows.Forms.Label
        Dim TngAct_IndicateEvalLabel As System.Windows.Forms.Label
        Dim TngAct_DifficultyEvalLabel As System.Windows.Forms.Label
        Dim TngAct_TrackDistFtLabel As System.Windows.Forms.Label
        Dim TngAct_TrackScentItemLabel As System.Windows.Forms.Label
        Dim TngAct_DistractionExplLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim TngAct_TypeLabel As System.Windows.Forms.Label
        Dim TngAct_UnitLabel As System.Windows.Forms.Label
        Dim TngAct_WgtLabel As System.Windows.Forms.Label
        Dim TngAct_PerformanceLabel As System.Windows.Forms.Label
        Dim TngAct_BakeTimeLabel As System.Windows.Forms.Label
        Dim TngAct_NoteLabel As System.Windows.Forms.Label
        Dim TngAct_EngProperlyLabel As System.Windows.Forms.Label
        Dim TngAct_HideLocLabel As System.Windows.Forms.Label
        Dim TngAct_NarcLocLabel As System.Windows.Forms.Label
        Dim TngAct_HgtLabel As System.Windows.Forms.Label
        Dim TngAct_ReleasedLabel As System.Windows.Forms.Label
        Dim TngAct_LocatedLabel As System.Windows.Forms.Label
        Dim TngAct_WgtLbsLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TngActs))
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.TrainingactsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TrainingactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TrainingactsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteAct = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TngAct_IDTextBox = New System.Windows.Forms.TextBox
        Me.TNG_IDTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_DateTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_WgtTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_WgtUnitComboBox = New System.Windows.Forms.ComboBox
        Me.TngAct_PerformanceComboBox = New System.Windows.Forms.ComboBox
        Me.TngAct_BakeTimeTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_NoteTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_NarcLocTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_HgtTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_DepthTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_ReleasedCheckBox = New System.Windows.Forms.CheckBox
        Me.TngAct_LocatedCheckBox = New System.Windows.Forms.CheckBox
        Me.TngAct_WgtLbsTextBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TrainingactsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.trainingactsTableAdapter
        Me.TngAct_TypeTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_UnitTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_EngProperlyTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_HideLocTextBox = New System.Windows.Forms.TextBox
        Me.BtnBeginEdit = New System.Windows.Forms.Button
        Me.btnManageAids = New System.Windows.Forms.Button
        Me.TngAct_AmountTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_SearchEvalTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_IndicateEvalTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_DifficultyEvalTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_TrackDistFtTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_TrackScentItemUsedCheckBox = New System.Windows.Forms.CheckBox
        Me.TngAct_TrackScentItemTextBox = New System.Windows.Forms.TextBox
        Me.TngAct_DistractionExplTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TngAct_TrackDistTypeComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.wgtHelp = New System.Windows.Forms.LinkLabel
        TngAct_SearchEvalLabel = New System.Windows.Forms.Label
        TngAct_IndicateEvalLabel = New System.Windows.Forms.Label
        TngAct_DifficultyEvalLabel = New System.Windows.Forms.Label
        TngAct_TrackDistFtLabel = New System.Windows.Forms.Label
        TngAct_TrackScentItemLabel = New System.Windows.Forms.Label
        TngAct_DistractionExplLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        TngAct_TypeLabel = New System.Windows.Forms.Label
        TngAct_UnitLabel = New System.Windows.Forms.Label
        TngAct_WgtLabel = New System.Windows.Forms.Label
        TngAct_PerformanceLabel = New System.Windows.Forms.Label
        TngAct_BakeTimeLabel = New System.Windows.Forms.Label
        TngAct_NoteLabel = New System.Windows.Forms.Label
        TngAct_EngProperlyLabel = New System.Windows.Forms.Label
        TngAct_HideLocLabel = New System.Windows.Forms.Label
        TngAct_NarcLocLabel = New System.Windows.Forms.Label
        TngAct_HgtLabel = New System.Windows.Forms.Label
        TngAct_ReleasedLabel = New System.Windows.Forms.Label
        TngAct_LocatedLabel = New System.Windows.Forms.Label
        TngAct_WgtLbsLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.TrainingactsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrainingactsBindingNavigator.SuspendLayout()
        CType(Me.TrainingactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TngAct_SearchEvalLabel
        '
        TngAct_SearchEvalLabel.AutoSize = True
        TngAct_SearchEvalLabel.Location = New System.Drawing.Point(16, 45)
        TngAct_SearchEvalLabel.Name = "TngAct_SearchEvalLabel"
        TngAct_SearchEvalLabel.Size = New System.Drawing.Size(101, 14)
        TngAct_SearchEvalLabel.TabIndex = 57
        TngAct_SearchEvalLabel.Text = "Search Evaluation *"
        '
        'TngAct_IndicateEvalLabel
        '
        TngAct_IndicateEvalLabel.AutoSize = True
        TngAct_IndicateEvalLabel.Location = New System.Drawing.Point(14, 71)
        TngAct_IndicateEvalLabel.Name = "TngAct_IndicateEvalLabel"
        TngAct_IndicateEvalLabel.Size = New System.Drawing.Size(103, 14)
        TngAct_IndicateEvalLabel.TabIndex = 58
        TngAct_IndicateEvalLabel.Text = "Indicate Evaluation *"
        '
        'TngAct_DifficultyEvalLabel
        '
        TngAct_DifficultyEvalLabel.AutoSize = True
        TngAct_DifficultyEvalLabel.Location = New System.Drawing.Point(27, 18)
        TngAct_DifficultyEvalLabel.Name = "TngAct_DifficultyEvalLabel"
        TngAct_DifficultyEvalLabel.Size = New System.Drawing.Size(90, 14)
        TngAct_DifficultyEvalLabel.TabIndex = 59
        TngAct_DifficultyEvalLabel.Text = "Difficulty Factor *"
        '
        'TngAct_TrackDistFtLabel
        '
        TngAct_TrackDistFtLabel.AutoSize = True
        TngAct_TrackDistFtLabel.ForeColor = System.Drawing.Color.Black
        TngAct_TrackDistFtLabel.Location = New System.Drawing.Point(11, 46)
        TngAct_TrackDistFtLabel.Name = "TngAct_TrackDistFtLabel"
        TngAct_TrackDistFtLabel.Size = New System.Drawing.Size(79, 14)
        TngAct_TrackDistFtLabel.TabIndex = 60
        TngAct_TrackDistFtLabel.Text = "Track Distance"
        '
        'TngAct_TrackScentItemLabel
        '
        TngAct_TrackScentItemLabel.AutoSize = True
        TngAct_TrackScentItemLabel.ForeColor = System.Drawing.Color.Black
        TngAct_TrackScentItemLabel.Location = New System.Drawing.Point(115, 21)
        TngAct_TrackScentItemLabel.Name = "TngAct_TrackScentItemLabel"
        TngAct_TrackScentItemLabel.Size = New System.Drawing.Size(57, 14)
        TngAct_TrackScentItemLabel.TabIndex = 62
        TngAct_TrackScentItemLabel.Text = "Scent item"
        '
        'TngAct_DistractionExplLabel
        '
        TngAct_DistractionExplLabel.AutoSize = True
        TngAct_DistractionExplLabel.Location = New System.Drawing.Point(381, 95)
        TngAct_DistractionExplLabel.Name = "TngAct_DistractionExplLabel"
        TngAct_DistractionExplLabel.Size = New System.Drawing.Size(109, 14)
        TngAct_DistractionExplLabel.TabIndex = 63
        TngAct_DistractionExplLabel.Text = "Describe distractions"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(175, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(70, 14)
        Label1.TabIndex = 64
        Label1.Text = "Distance Unit"
        '
        'TngAct_TypeLabel
        '
        TngAct_TypeLabel.AutoSize = True
        TngAct_TypeLabel.Location = New System.Drawing.Point(17, 93)
        TngAct_TypeLabel.Name = "TngAct_TypeLabel"
        TngAct_TypeLabel.Size = New System.Drawing.Size(118, 14)
        TngAct_TypeLabel.TabIndex = 6
        TngAct_TypeLabel.Text = "Training Activity Type *"
        '
        'TngAct_UnitLabel
        '
        TngAct_UnitLabel.AutoSize = True
        TngAct_UnitLabel.Location = New System.Drawing.Point(46, 119)
        TngAct_UnitLabel.Name = "TngAct_UnitLabel"
        TngAct_UnitLabel.Size = New System.Drawing.Size(89, 14)
        TngAct_UnitLabel.TabIndex = 10
        TngAct_UnitLabel.Text = "Unit Description *"
        '
        'TngAct_WgtLabel
        '
        TngAct_WgtLabel.AutoSize = True
        TngAct_WgtLabel.Location = New System.Drawing.Point(30, 175)
        TngAct_WgtLabel.Name = "TngAct_WgtLabel"
        TngAct_WgtLabel.Size = New System.Drawing.Size(105, 14)
        TngAct_WgtLabel.TabIndex = 14
        TngAct_WgtLabel.Text = "Substance Wgt/ Unit"
        '
        'TngAct_PerformanceLabel
        '
        TngAct_PerformanceLabel.AutoSize = True
        TngAct_PerformanceLabel.Location = New System.Drawing.Point(24, 144)
        TngAct_PerformanceLabel.Name = "TngAct_PerformanceLabel"
        TngAct_PerformanceLabel.Size = New System.Drawing.Size(111, 14)
        TngAct_PerformanceLabel.TabIndex = 18
        TngAct_PerformanceLabel.Text = "Training Aid Selection"
        '
        'TngAct_BakeTimeLabel
        '
        TngAct_BakeTimeLabel.AutoSize = True
        TngAct_BakeTimeLabel.Location = New System.Drawing.Point(57, 227)
        TngAct_BakeTimeLabel.Name = "TngAct_BakeTimeLabel"
        TngAct_BakeTimeLabel.Size = New System.Drawing.Size(78, 14)
        TngAct_BakeTimeLabel.TabIndex = 19
        TngAct_BakeTimeLabel.Text = "Item Bake Time"
        '
        'TngAct_NoteLabel
        '
        TngAct_NoteLabel.AutoSize = True
        TngAct_NoteLabel.Location = New System.Drawing.Point(61, 340)
        TngAct_NoteLabel.Name = "TngAct_NoteLabel"
        TngAct_NoteLabel.Size = New System.Drawing.Size(74, 14)
        TngAct_NoteLabel.TabIndex = 20
        TngAct_NoteLabel.Text = "Activity Notes"
        '
        'TngAct_EngProperlyLabel
        '
        TngAct_EngProperlyLabel.AutoSize = True
        TngAct_EngProperlyLabel.Location = New System.Drawing.Point(385, 119)
        TngAct_EngProperlyLabel.Name = "TngAct_EngProperlyLabel"
        TngAct_EngProperlyLabel.Size = New System.Drawing.Size(105, 14)
        TngAct_EngProperlyLabel.TabIndex = 21
        TngAct_EngProperlyLabel.Text = "Overall Proficiency *"
        '
        'TngAct_HideLocLabel
        '
        TngAct_HideLocLabel.AutoSize = True
        TngAct_HideLocLabel.Location = New System.Drawing.Point(52, 253)
        TngAct_HideLocLabel.Name = "TngAct_HideLocLabel"
        TngAct_HideLocLabel.Size = New System.Drawing.Size(83, 14)
        TngAct_HideLocLabel.TabIndex = 22
        TngAct_HideLocLabel.Text = "Location Code *"
        '
        'TngAct_NarcLocLabel
        '
        TngAct_NarcLocLabel.AutoSize = True
        TngAct_NarcLocLabel.Location = New System.Drawing.Point(6, 279)
        TngAct_NarcLocLabel.Name = "TngAct_NarcLocLabel"
        TngAct_NarcLocLabel.Size = New System.Drawing.Size(129, 14)
        TngAct_NarcLocLabel.TabIndex = 23
        TngAct_NarcLocLabel.Text = "Hide Location Description"
        '
        'TngAct_HgtLabel
        '
        TngAct_HgtLabel.AutoSize = True
        TngAct_HgtLabel.Location = New System.Drawing.Point(40, 305)
        TngAct_HgtLabel.Name = "TngAct_HgtLabel"
        TngAct_HgtLabel.Size = New System.Drawing.Size(95, 14)
        TngAct_HgtLabel.TabIndex = 25
        TngAct_HgtLabel.Text = "Hide Height/ Depth"
        '
        'TngAct_ReleasedLabel
        '
        TngAct_ReleasedLabel.AutoSize = True
        TngAct_ReleasedLabel.Location = New System.Drawing.Point(277, 68)
        TngAct_ReleasedLabel.Name = "TngAct_ReleasedLabel"
        TngAct_ReleasedLabel.Size = New System.Drawing.Size(0, 14)
        TngAct_ReleasedLabel.TabIndex = 1
        '
        'TngAct_LocatedLabel
        '
        TngAct_LocatedLabel.AutoSize = True
        TngAct_LocatedLabel.Location = New System.Drawing.Point(398, 235)
        TngAct_LocatedLabel.Name = "TngAct_LocatedLabel"
        TngAct_LocatedLabel.Size = New System.Drawing.Size(0, 14)
        TngAct_LocatedLabel.TabIndex = 30
        '
        'TngAct_WgtLbsLabel
        '
        TngAct_WgtLbsLabel.AutoSize = True
        TngAct_WgtLbsLabel.Location = New System.Drawing.Point(47, 202)
        TngAct_WgtLbsLabel.Name = "TngAct_WgtLbsLabel"
        TngAct_WgtLbsLabel.Size = New System.Drawing.Size(88, 14)
        TngAct_WgtLbsLabel.TabIndex = 32
        TngAct_WgtLbsLabel.Text = "Lbs./ Lbs Portion"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(70, 68)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(65, 14)
        Label2.TabIndex = 34
        Label2.Text = "Unit Amount"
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
        'TrainingactsBindingNavigator
        '
        Me.TrainingactsBindingNavigator.AddNewItem = Nothing
        Me.TrainingactsBindingNavigator.BindingSource = Me.TrainingactsBindingSource
        Me.TrainingactsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TrainingactsBindingNavigator.DeleteItem = Nothing
        Me.TrainingactsBindingNavigator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrainingactsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnNewAct, Me.BindingNavigatorSeparator2, Me.TrainingactsBindingNavigatorSaveItem, Me.BindingNavigatorSeparator, Me.btnDeleteAct, Me.BindingNavigatorSeparator1})
        Me.TrainingactsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TrainingactsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TrainingactsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TrainingactsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TrainingactsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TrainingactsBindingNavigator.Name = "TrainingactsBindingNavigator"
        Me.TrainingactsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TrainingactsBindingNavigator.Size = New System.Drawing.Size(705, 25)
        Me.TrainingactsBindingNavigator.TabIndex = 3
        Me.TrainingactsBindingNavigator.Text = "BindingNavigator1"
        '
        'TrainingactsBindingSource
        '
        Me.TrainingactsBindingSource.DataMember = "trainingacts"
        Me.TrainingactsBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.btnExit.Image = Global.WELDEFEN.My.Resources.Resources.Close
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 22)
        Me.btnExit.Text = "Clos&e"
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'btnNewAct
        '
        Me.btnNewAct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewAct.ForeColor = System.Drawing.Color.Blue
        Me.btnNewAct.Image = CType(resources.GetObject("btnNewAct.Image"), System.Drawing.Image)
        Me.btnNewAct.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewAct.Name = "btnNewAct"
        Me.btnNewAct.Size = New System.Drawing.Size(114, 22)
        Me.btnNewAct.Text = "Add New Activity"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TrainingactsBindingNavigatorSaveItem
        '
        Me.TrainingactsBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrainingactsBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.TrainingactsBindingNavigatorSaveItem.Image = CType(resources.GetObject("TrainingactsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TrainingactsBindingNavigatorSaveItem.Name = "TrainingactsBindingNavigatorSaveItem"
        Me.TrainingactsBindingNavigatorSaveItem.Size = New System.Drawing.Size(83, 22)
        Me.TrainingactsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteAct
        '
        Me.btnDeleteAct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAct.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteAct.Image = CType(resources.GetObject("btnDeleteAct.Image"), System.Drawing.Image)
        Me.btnDeleteAct.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteAct.Name = "btnDeleteAct"
        Me.btnDeleteAct.Size = New System.Drawing.Size(63, 22)
        Me.btnDeleteAct.Text = "Delete"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'TngAct_IDTextBox
        '
        Me.TngAct_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_ID", True))
        Me.TngAct_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_IDTextBox.Location = New System.Drawing.Point(311, 91)
        Me.TngAct_IDTextBox.Name = "TngAct_IDTextBox"
        Me.TngAct_IDTextBox.ReadOnly = True
        Me.TngAct_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.TngAct_IDTextBox.TabIndex = 4
        Me.TngAct_IDTextBox.TabStop = False
        '
        'TNG_IDTextBox
        '
        Me.TNG_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TNG_ID", True))
        Me.TNG_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNG_IDTextBox.Location = New System.Drawing.Point(326, 91)
        Me.TNG_IDTextBox.Name = "TNG_IDTextBox"
        Me.TNG_IDTextBox.ReadOnly = True
        Me.TNG_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.TNG_IDTextBox.TabIndex = 5
        Me.TNG_IDTextBox.TabStop = False
        '
        'TngAct_DateTextBox
        '
        Me.TngAct_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Date", True))
        Me.TngAct_DateTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_DateTextBox.Location = New System.Drawing.Point(342, 91)
        Me.TngAct_DateTextBox.Name = "TngAct_DateTextBox"
        Me.TngAct_DateTextBox.ReadOnly = True
        Me.TngAct_DateTextBox.Size = New System.Drawing.Size(10, 18)
        Me.TngAct_DateTextBox.TabIndex = 13
        Me.TngAct_DateTextBox.TabStop = False
        '
        'TngAct_WgtTextBox
        '
        Me.TngAct_WgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Wgt", True))
        Me.TngAct_WgtTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_WgtTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_WgtTextBox.Location = New System.Drawing.Point(165, 172)
        Me.TngAct_WgtTextBox.Name = "TngAct_WgtTextBox"
        Me.TngAct_WgtTextBox.Size = New System.Drawing.Size(69, 20)
        Me.TngAct_WgtTextBox.TabIndex = 6
        Me.TngAct_WgtTextBox.Text = "0"
        '
        'TngAct_WgtUnitComboBox
        '
        Me.TngAct_WgtUnitComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TngAct_WgtUnitComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TngAct_WgtUnitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_WgtUnit", True))
        Me.TngAct_WgtUnitComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_WgtUnitComboBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_WgtUnitComboBox.FormattingEnabled = True
        Me.TngAct_WgtUnitComboBox.Items.AddRange(New Object() {"GM(S)", "KILO(S)", "LBS", "ML.", "OZ.", "DROP(S)"})
        Me.TngAct_WgtUnitComboBox.Location = New System.Drawing.Point(240, 171)
        Me.TngAct_WgtUnitComboBox.MaxLength = 20
        Me.TngAct_WgtUnitComboBox.Name = "TngAct_WgtUnitComboBox"
        Me.TngAct_WgtUnitComboBox.Size = New System.Drawing.Size(96, 22)
        Me.TngAct_WgtUnitComboBox.TabIndex = 7
        '
        'TngAct_PerformanceComboBox
        '
        Me.TngAct_PerformanceComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TngAct_PerformanceComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TngAct_PerformanceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Performance", True))
        Me.TngAct_PerformanceComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_PerformanceComboBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_PerformanceComboBox.FormattingEnabled = True
        Me.TngAct_PerformanceComboBox.Location = New System.Drawing.Point(165, 144)
        Me.TngAct_PerformanceComboBox.MaxLength = 50
        Me.TngAct_PerformanceComboBox.Name = "TngAct_PerformanceComboBox"
        Me.TngAct_PerformanceComboBox.Size = New System.Drawing.Size(139, 22)
        Me.TngAct_PerformanceComboBox.TabIndex = 4
        '
        'TngAct_BakeTimeTextBox
        '
        Me.TngAct_BakeTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_BakeTime", True))
        Me.TngAct_BakeTimeTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_BakeTimeTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_BakeTimeTextBox.Location = New System.Drawing.Point(165, 223)
        Me.TngAct_BakeTimeTextBox.MaxLength = 50
        Me.TngAct_BakeTimeTextBox.Name = "TngAct_BakeTimeTextBox"
        Me.TngAct_BakeTimeTextBox.Size = New System.Drawing.Size(171, 20)
        Me.TngAct_BakeTimeTextBox.TabIndex = 9
        '
        'TngAct_NoteTextBox
        '
        Me.TngAct_NoteTextBox.AcceptsReturn = True
        Me.TngAct_NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Note", True))
        Me.TngAct_NoteTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_NoteTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_NoteTextBox.Location = New System.Drawing.Point(165, 328)
        Me.TngAct_NoteTextBox.MaxLength = 255
        Me.TngAct_NoteTextBox.Multiline = True
        Me.TngAct_NoteTextBox.Name = "TngAct_NoteTextBox"
        Me.TngAct_NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TngAct_NoteTextBox.Size = New System.Drawing.Size(525, 40)
        Me.TngAct_NoteTextBox.TabIndex = 14
        '
        'TngAct_NarcLocTextBox
        '
        Me.TngAct_NarcLocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_NarcLoc", True))
        Me.TngAct_NarcLocTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_NarcLocTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_NarcLocTextBox.Location = New System.Drawing.Point(165, 275)
        Me.TngAct_NarcLocTextBox.MaxLength = 50
        Me.TngAct_NarcLocTextBox.Name = "TngAct_NarcLocTextBox"
        Me.TngAct_NarcLocTextBox.Size = New System.Drawing.Size(171, 20)
        Me.TngAct_NarcLocTextBox.TabIndex = 11
        '
        'TngAct_HgtTextBox
        '
        Me.TngAct_HgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Hgt", True))
        Me.TngAct_HgtTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_HgtTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_HgtTextBox.Location = New System.Drawing.Point(165, 301)
        Me.TngAct_HgtTextBox.MaxLength = 20
        Me.TngAct_HgtTextBox.Name = "TngAct_HgtTextBox"
        Me.TngAct_HgtTextBox.Size = New System.Drawing.Size(74, 20)
        Me.TngAct_HgtTextBox.TabIndex = 12
        '
        'TngAct_DepthTextBox
        '
        Me.TngAct_DepthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Depth", True))
        Me.TngAct_DepthTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_DepthTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_DepthTextBox.Location = New System.Drawing.Point(245, 301)
        Me.TngAct_DepthTextBox.MaxLength = 20
        Me.TngAct_DepthTextBox.Name = "TngAct_DepthTextBox"
        Me.TngAct_DepthTextBox.Size = New System.Drawing.Size(91, 20)
        Me.TngAct_DepthTextBox.TabIndex = 13
        '
        'TngAct_ReleasedCheckBox
        '
        Me.TngAct_ReleasedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TrainingactsBindingSource, "TngAct_Released", True))
        Me.TngAct_ReleasedCheckBox.Location = New System.Drawing.Point(516, 44)
        Me.TngAct_ReleasedCheckBox.Name = "TngAct_ReleasedCheckBox"
        Me.TngAct_ReleasedCheckBox.Size = New System.Drawing.Size(135, 26)
        Me.TngAct_ReleasedCheckBox.TabIndex = 15
        Me.TngAct_ReleasedCheckBox.Text = "Properly Released Bite"
        '
        'TngAct_LocatedCheckBox
        '
        Me.TngAct_LocatedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TrainingactsBindingSource, "TngAct_Located", True))
        Me.TngAct_LocatedCheckBox.Location = New System.Drawing.Point(516, 67)
        Me.TngAct_LocatedCheckBox.Name = "TngAct_LocatedCheckBox"
        Me.TngAct_LocatedCheckBox.Size = New System.Drawing.Size(184, 26)
        Me.TngAct_LocatedCheckBox.TabIndex = 16
        Me.TngAct_LocatedCheckBox.Text = "Properly Located Item or Person"
        '
        'TngAct_WgtLbsTextBox
        '
        Me.TngAct_WgtLbsTextBox.BackColor = System.Drawing.Color.White
        Me.TngAct_WgtLbsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_WgtLbs", True))
        Me.TngAct_WgtLbsTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_WgtLbsTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_WgtLbsTextBox.Location = New System.Drawing.Point(165, 198)
        Me.TngAct_WgtLbsTextBox.Name = "TngAct_WgtLbsTextBox"
        Me.TngAct_WgtLbsTextBox.ReadOnly = True
        Me.TngAct_WgtLbsTextBox.Size = New System.Drawing.Size(74, 20)
        Me.TngAct_WgtLbsTextBox.TabIndex = 8
        Me.TngAct_WgtLbsTextBox.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(20, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(245, 14)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Add/ Edit or Delete Training Activities here. "
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TrainingactsTableAdapter
        '
        Me.TrainingactsTableAdapter.ClearBeforeFill = True
        '
        'TngAct_TypeTextBox
        '
        Me.TngAct_TypeTextBox.BackColor = System.Drawing.Color.White
        Me.TngAct_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Type", True))
        Me.TngAct_TypeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_TypeTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_TypeTextBox.Location = New System.Drawing.Point(165, 90)
        Me.TngAct_TypeTextBox.MaxLength = 40
        Me.TngAct_TypeTextBox.Name = "TngAct_TypeTextBox"
        Me.TngAct_TypeTextBox.ReadOnly = True
        Me.TngAct_TypeTextBox.Size = New System.Drawing.Size(203, 21)
        Me.TngAct_TypeTextBox.TabIndex = 2
        '
        'TngAct_UnitTextBox
        '
        Me.TngAct_UnitTextBox.BackColor = System.Drawing.Color.White
        Me.TngAct_UnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Unit", True))
        Me.TngAct_UnitTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_UnitTextBox.Location = New System.Drawing.Point(165, 117)
        Me.TngAct_UnitTextBox.MaxLength = 50
        Me.TngAct_UnitTextBox.Name = "TngAct_UnitTextBox"
        Me.TngAct_UnitTextBox.ReadOnly = True
        Me.TngAct_UnitTextBox.Size = New System.Drawing.Size(203, 20)
        Me.TngAct_UnitTextBox.TabIndex = 3
        '
        'TngAct_EngProperlyTextBox
        '
        Me.TngAct_EngProperlyTextBox.BackColor = System.Drawing.Color.White
        Me.TngAct_EngProperlyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_EngProperly", True))
        Me.TngAct_EngProperlyTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_EngProperlyTextBox.Location = New System.Drawing.Point(516, 116)
        Me.TngAct_EngProperlyTextBox.MaxLength = 35
        Me.TngAct_EngProperlyTextBox.Name = "TngAct_EngProperlyTextBox"
        Me.TngAct_EngProperlyTextBox.ReadOnly = True
        Me.TngAct_EngProperlyTextBox.Size = New System.Drawing.Size(174, 20)
        Me.TngAct_EngProperlyTextBox.TabIndex = 18
        '
        'TngAct_HideLocTextBox
        '
        Me.TngAct_HideLocTextBox.BackColor = System.Drawing.Color.White
        Me.TngAct_HideLocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_HideLoc", True))
        Me.TngAct_HideLocTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_HideLocTextBox.Location = New System.Drawing.Point(165, 249)
        Me.TngAct_HideLocTextBox.MaxLength = 50
        Me.TngAct_HideLocTextBox.Name = "TngAct_HideLocTextBox"
        Me.TngAct_HideLocTextBox.ReadOnly = True
        Me.TngAct_HideLocTextBox.Size = New System.Drawing.Size(171, 20)
        Me.TngAct_HideLocTextBox.TabIndex = 10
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
        'btnManageAids
        '
        Me.btnManageAids.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManageAids.ForeColor = System.Drawing.Color.Blue
        Me.btnManageAids.Location = New System.Drawing.Point(310, 141)
        Me.btnManageAids.Name = "btnManageAids"
        Me.btnManageAids.Size = New System.Drawing.Size(58, 25)
        Me.btnManageAids.TabIndex = 5
        Me.btnManageAids.TabStop = False
        Me.btnManageAids.Text = "Aids ..."
        Me.btnManageAids.UseVisualStyleBackColor = True
        '
        'TngAct_AmountTextBox
        '
        Me.TngAct_AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_Amount", True))
        Me.TngAct_AmountTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TngAct_AmountTextBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_AmountTextBox.Location = New System.Drawing.Point(165, 64)
        Me.TngAct_AmountTextBox.Name = "TngAct_AmountTextBox"
        Me.TngAct_AmountTextBox.Size = New System.Drawing.Size(69, 21)
        Me.TngAct_AmountTextBox.TabIndex = 0
        '
        'TngAct_SearchEvalTextBox
        '
        Me.TngAct_SearchEvalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_SearchEval", True))
        Me.TngAct_SearchEvalTextBox.Location = New System.Drawing.Point(141, 42)
        Me.TngAct_SearchEvalTextBox.Name = "TngAct_SearchEvalTextBox"
        Me.TngAct_SearchEvalTextBox.Size = New System.Drawing.Size(32, 20)
        Me.TngAct_SearchEvalTextBox.TabIndex = 1
        '
        'TngAct_IndicateEvalTextBox
        '
        Me.TngAct_IndicateEvalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_IndicateEval", True))
        Me.TngAct_IndicateEvalTextBox.Location = New System.Drawing.Point(141, 68)
        Me.TngAct_IndicateEvalTextBox.Name = "TngAct_IndicateEvalTextBox"
        Me.TngAct_IndicateEvalTextBox.Size = New System.Drawing.Size(31, 20)
        Me.TngAct_IndicateEvalTextBox.TabIndex = 2
        '
        'TngAct_DifficultyEvalTextBox
        '
        Me.TngAct_DifficultyEvalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_DifficultyEval", True))
        Me.TngAct_DifficultyEvalTextBox.Location = New System.Drawing.Point(141, 16)
        Me.TngAct_DifficultyEvalTextBox.Name = "TngAct_DifficultyEvalTextBox"
        Me.TngAct_DifficultyEvalTextBox.Size = New System.Drawing.Size(32, 20)
        Me.TngAct_DifficultyEvalTextBox.TabIndex = 0
        '
        'TngAct_TrackDistFtTextBox
        '
        Me.TngAct_TrackDistFtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_TrackDistFt", True))
        Me.TngAct_TrackDistFtTextBox.Location = New System.Drawing.Point(110, 43)
        Me.TngAct_TrackDistFtTextBox.Name = "TngAct_TrackDistFtTextBox"
        Me.TngAct_TrackDistFtTextBox.Size = New System.Drawing.Size(51, 20)
        Me.TngAct_TrackDistFtTextBox.TabIndex = 2
        '
        'TngAct_TrackScentItemUsedCheckBox
        '
        Me.TngAct_TrackScentItemUsedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TrainingactsBindingSource, "TngAct_TrackScentItemUsed", True))
        Me.TngAct_TrackScentItemUsedCheckBox.ForeColor = System.Drawing.Color.Black
        Me.TngAct_TrackScentItemUsedCheckBox.Location = New System.Drawing.Point(7, 17)
        Me.TngAct_TrackScentItemUsedCheckBox.Name = "TngAct_TrackScentItemUsedCheckBox"
        Me.TngAct_TrackScentItemUsedCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.TngAct_TrackScentItemUsedCheckBox.TabIndex = 0
        Me.TngAct_TrackScentItemUsedCheckBox.Text = "Scent item used"
        '
        'TngAct_TrackScentItemTextBox
        '
        Me.TngAct_TrackScentItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_TrackScentItem", True))
        Me.TngAct_TrackScentItemTextBox.Location = New System.Drawing.Point(178, 18)
        Me.TngAct_TrackScentItemTextBox.Name = "TngAct_TrackScentItemTextBox"
        Me.TngAct_TrackScentItemTextBox.Size = New System.Drawing.Size(133, 20)
        Me.TngAct_TrackScentItemTextBox.TabIndex = 1
        '
        'TngAct_DistractionExplTextBox
        '
        Me.TngAct_DistractionExplTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_DistractionExpl", True))
        Me.TngAct_DistractionExplTextBox.Location = New System.Drawing.Point(516, 92)
        Me.TngAct_DistractionExplTextBox.MaxLength = 50
        Me.TngAct_DistractionExplTextBox.Name = "TngAct_DistractionExplTextBox"
        Me.TngAct_DistractionExplTextBox.Size = New System.Drawing.Size(174, 20)
        Me.TngAct_DistractionExplTextBox.TabIndex = 17
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.TngAct_TrackDistTypeComboBox)
        Me.GroupBox1.Controls.Add(Me.TngAct_TrackScentItemUsedCheckBox)
        Me.GroupBox1.Controls.Add(Me.TngAct_TrackScentItemTextBox)
        Me.GroupBox1.Controls.Add(TngAct_TrackDistFtLabel)
        Me.GroupBox1.Controls.Add(TngAct_TrackScentItemLabel)
        Me.GroupBox1.Controls.Add(Me.TngAct_TrackDistFtTextBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(374, 142)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 70)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tracking Specific Information"
        '
        'TngAct_TrackDistTypeComboBox
        '
        Me.TngAct_TrackDistTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingactsBindingSource, "TngAct_TrackDistType", True))
        Me.TngAct_TrackDistTypeComboBox.FormattingEnabled = True
        Me.TngAct_TrackDistTypeComboBox.Items.AddRange(New Object() {"FT", "MI", "YD", "KM", "M"})
        Me.TngAct_TrackDistTypeComboBox.Location = New System.Drawing.Point(265, 43)
        Me.TngAct_TrackDistTypeComboBox.Name = "TngAct_TrackDistTypeComboBox"
        Me.TngAct_TrackDistTypeComboBox.Size = New System.Drawing.Size(46, 22)
        Me.TngAct_TrackDistTypeComboBox.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TngAct_DifficultyEvalTextBox)
        Me.GroupBox2.Controls.Add(Me.TngAct_SearchEvalTextBox)
        Me.GroupBox2.Controls.Add(TngAct_SearchEvalLabel)
        Me.GroupBox2.Controls.Add(TngAct_DifficultyEvalLabel)
        Me.GroupBox2.Controls.Add(TngAct_IndicateEvalLabel)
        Me.GroupBox2.Controls.Add(Me.TngAct_IndicateEvalTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(508, 224)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 93)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Utah Post Ratings (Optional)"
        '
        'wgtHelp
        '
        Me.wgtHelp.AutoSize = True
        Me.wgtHelp.Location = New System.Drawing.Point(3, 174)
        Me.wgtHelp.Name = "wgtHelp"
        Me.wgtHelp.Size = New System.Drawing.Size(28, 14)
        Me.wgtHelp.TabIndex = 67
        Me.wgtHelp.TabStop = True
        Me.wgtHelp.Text = "Help"
        '
        'TngActs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(705, 377)
        Me.ControlBox = False
        Me.Controls.Add(Me.wgtHelp)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(TngAct_DistractionExplLabel)
        Me.Controls.Add(Me.TngAct_DistractionExplTextBox)
        Me.Controls.Add(Me.TngAct_AmountTextBox)
        Me.Controls.Add(Me.btnManageAids)
        Me.Controls.Add(Me.BtnBeginEdit)
        Me.Controls.Add(Me.TngAct_HideLocTextBox)
        Me.Controls.Add(Me.TngAct_EngProperlyTextBox)
        Me.Controls.Add(Me.TngAct_UnitTextBox)
        Me.Controls.Add(Me.TngAct_TypeTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Label2)
        Me.Controls.Add(TngAct_WgtLbsLabel)
        Me.Controls.Add(Me.TngAct_WgtLbsTextBox)
        Me.Controls.Add(TngAct_LocatedLabel)
        Me.Controls.Add(Me.TngAct_LocatedCheckBox)
        Me.Controls.Add(TngAct_ReleasedLabel)
        Me.Controls.Add(Me.TngAct_ReleasedCheckBox)
        Me.Controls.Add(Me.TngAct_DepthTextBox)
        Me.Controls.Add(TngAct_HgtLabel)
        Me.Controls.Add(Me.TngAct_HgtTextBox)
        Me.Controls.Add(TngAct_NarcLocLabel)
        Me.Controls.Add(Me.TngAct_NarcLocTextBox)
        Me.Controls.Add(TngAct_HideLocLabel)
        Me.Controls.Add(TngAct_EngProperlyLabel)
        Me.Controls.Add(TngAct_NoteLabel)
        Me.Controls.Add(Me.TngAct_NoteTextBox)
        Me.Controls.Add(TngAct_BakeTimeLabel)
        Me.Controls.Add(Me.TngAct_BakeTimeTextBox)
        Me.Controls.Add(TngAct_PerformanceLabel)
        Me.Controls.Add(Me.TngAct_PerformanceComboBox)
        Me.Controls.Add(Me.TngAct_WgtUnitComboBox)
        Me.Controls.Add(TngAct_WgtLabel)
        Me.Controls.Add(Me.TngAct_WgtTextBox)
        Me.Controls.Add(TngAct_UnitLabel)
        Me.Controls.Add(TngAct_TypeLabel)
        Me.Controls.Add(Me.TNG_IDTextBox)
        Me.Controls.Add(Me.TngAct_IDTextBox)
        Me.Controls.Add(Me.TrainingactsBindingNavigator)
        Me.Controls.Add(Me.TngAct_DateTextBox)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TngActs"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "K-9 Training Activities"
        CType(Me.TrainingactsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrainingactsBindingNavigator.ResumeLayout(False)
        Me.TrainingactsBindingNavigator.PerformLayout()
        CType(Me.TrainingactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents TrainingactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrainingactsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.trainingactsTableAdapter
    Friend WithEvents TrainingactsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TrainingactsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TngAct_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TNG_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_WgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_WgtUnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TngAct_PerformanceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TngAct_BakeTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_NarcLocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_HgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_DepthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_ReleasedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TngAct_LocatedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TngAct_WgtLbsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnNewAct As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteAct As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents TngAct_EngProperlyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_UnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_HideLocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnBeginEdit As System.Windows.Forms.Button
    Friend WithEvents btnManageAids As System.Windows.Forms.Button
    Friend WithEvents TngAct_AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_DistractionExplTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_TrackScentItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_TrackScentItemUsedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TngAct_TrackDistFtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_DifficultyEvalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_IndicateEvalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TngAct_SearchEvalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents wgtHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents TngAct_TrackDistTypeComboBox As System.Windows.Forms.ComboBox
End Class
