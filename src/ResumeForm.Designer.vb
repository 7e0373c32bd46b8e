<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResumeForm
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
        Dim Resume_DateLabel As System.Windows.Forms.Label
        Dim Resume_TitleLabel As System.Windows.Forms.Label
        Dim Resume_HandlerLabel As System.Windows.Forms.Label
        Dim Resume_K9Label As System.Windows.Forms.Label
        Dim Resume_EntryLabel As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ResumeentriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.Resume_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Resume_DateTextBox = New System.Windows.Forms.TextBox()
        Me.Resume_TitleTextBox = New System.Windows.Forms.TextBox()
        Me.Resume_HandlerTextBox = New System.Windows.Forms.TextBox()
        Me.Resume_K9TextBox = New System.Windows.Forms.TextBox()
        Me.Resume_EntryTextBox = New System.Windows.Forms.TextBox()
        Me.ResumeentriesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResumeentriesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAddResume = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.ResumeentriesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ResumeentriesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.resumeentriesTableAdapter()
        Resume_DateLabel = New System.Windows.Forms.Label()
        Resume_TitleLabel = New System.Windows.Forms.Label()
        Resume_HandlerLabel = New System.Windows.Forms.Label()
        Resume_K9Label = New System.Windows.Forms.Label()
        Resume_EntryLabel = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ResumeentriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResumeentriesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResumeentriesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResumeentriesBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Resume_DateLabel
        '
        Resume_DateLabel.AutoSize = True
        Resume_DateLabel.Location = New System.Drawing.Point(20, 15)
        Resume_DateLabel.Name = "Resume_DateLabel"
        Resume_DateLabel.Text = "Date *"
        '
        'Resume_TitleLabel
        '
        Resume_TitleLabel.AutoSize = True
        Resume_TitleLabel.Location = New System.Drawing.Point(20, 42)
        Resume_TitleLabel.Name = "Resume_TitleLabel"
        Resume_TitleLabel.Text = "Title *"
        '
        'Resume_HandlerLabel
        '
        Resume_HandlerLabel.AutoSize = True
        Resume_HandlerLabel.Location = New System.Drawing.Point(20, 69)
        Resume_HandlerLabel.Name = "Resume_HandlerLabel"
        Resume_HandlerLabel.Text = "Handler/ K-9"
        '
        'Resume_K9Label
        '
        Resume_K9Label.AutoSize = True
        Resume_K9Label.Location = New System.Drawing.Point(290, 69)
        Resume_K9Label.Name = "Resume_K9Label"
        Resume_K9Label.Text = "/"
        '
        'Resume_EntryLabel
        '
        Resume_EntryLabel.AutoSize = True
        Resume_EntryLabel.Location = New System.Drawing.Point(20, 96)
        Resume_EntryLabel.Name = "Resume_EntryLabel"
        Resume_EntryLabel.Text = "Narrative"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Resume_DateLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Resume_DateTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Resume_TitleLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Resume_TitleTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Resume_HandlerLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Resume_HandlerTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Resume_K9Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Resume_K9TextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Resume_EntryLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Resume_EntryTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Resume_IDTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.ResumeentriesDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(640, 433)
        Me.SplitContainer1.SplitterDistance = 260
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'ResumeentriesBindingSource
        '
        Me.ResumeentriesBindingSource.DataMember = "resumeentries"
        Me.ResumeentriesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Resume_IDTextBox
        '
        Me.Resume_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResumeentriesBindingSource, "Resume_ID", True))
        Me.Resume_IDTextBox.Location = New System.Drawing.Point(230, 12)
        Me.Resume_IDTextBox.Name = "Resume_IDTextBox"
        Me.Resume_IDTextBox.ReadOnly = True
        Me.Resume_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Resume_IDTextBox.TabStop = False
        '
        'Resume_DateTextBox
        '
        Me.Resume_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResumeentriesBindingSource, "Resume_Date", True))
        Me.Resume_DateTextBox.Location = New System.Drawing.Point(110, 12)
        Me.Resume_DateTextBox.Name = "Resume_DateTextBox"
        Me.Resume_DateTextBox.Size = New System.Drawing.Size(110, 20)
        Me.Resume_DateTextBox.TabIndex = 0
        '
        'Resume_TitleTextBox
        '
        Me.Resume_TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResumeentriesBindingSource, "Resume_Title", True))
        Me.Resume_TitleTextBox.Location = New System.Drawing.Point(110, 39)
        Me.Resume_TitleTextBox.MaxLength = 50
        Me.Resume_TitleTextBox.Name = "Resume_TitleTextBox"
        Me.Resume_TitleTextBox.Size = New System.Drawing.Size(350, 20)
        Me.Resume_TitleTextBox.TabIndex = 1
        '
        'Resume_HandlerTextBox
        '
        Me.Resume_HandlerTextBox.BackColor = System.Drawing.Color.White
        Me.Resume_HandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResumeentriesBindingSource, "Resume_Handler", True))
        Me.Resume_HandlerTextBox.Location = New System.Drawing.Point(110, 66)
        Me.Resume_HandlerTextBox.MaxLength = 50
        Me.Resume_HandlerTextBox.Name = "Resume_HandlerTextBox"
        Me.Resume_HandlerTextBox.ReadOnly = True
        Me.Resume_HandlerTextBox.Size = New System.Drawing.Size(170, 20)
        Me.Resume_HandlerTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Resume_HandlerTextBox, "Double-click to select a Handler.")
        '
        'Resume_K9TextBox
        '
        Me.Resume_K9TextBox.BackColor = System.Drawing.Color.White
        Me.Resume_K9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResumeentriesBindingSource, "Resume_K9", True))
        Me.Resume_K9TextBox.Location = New System.Drawing.Point(300, 66)
        Me.Resume_K9TextBox.MaxLength = 50
        Me.Resume_K9TextBox.Name = "Resume_K9TextBox"
        Me.Resume_K9TextBox.ReadOnly = True
        Me.Resume_K9TextBox.Size = New System.Drawing.Size(160, 20)
        Me.Resume_K9TextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Resume_K9TextBox, "Double-click to select a K-9.")
        '
        'Resume_EntryTextBox
        '
        Me.Resume_EntryTextBox.AcceptsReturn = True
        Me.Resume_EntryTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Resume_EntryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResumeentriesBindingSource, "Resume_Entry", True))
        Me.Resume_EntryTextBox.Location = New System.Drawing.Point(110, 93)
        Me.Resume_EntryTextBox.Multiline = True
        Me.Resume_EntryTextBox.Name = "Resume_EntryTextBox"
        Me.Resume_EntryTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Resume_EntryTextBox.Size = New System.Drawing.Size(510, 155)
        Me.Resume_EntryTextBox.TabIndex = 4
        '
        'ResumeentriesDataGridView
        '
        Me.ResumeentriesDataGridView.AllowUserToAddRows = False
        Me.ResumeentriesDataGridView.AutoGenerateColumns = False
        Me.ResumeentriesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.ResumeentriesDataGridView.DataSource = Me.ResumeentriesBindingSource
        Me.ResumeentriesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResumeentriesDataGridView.Name = "ResumeentriesDataGridView"
        Me.ResumeentriesDataGridView.ReadOnly = True
        Me.ResumeentriesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Resume_Date"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Resume_Title"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Resume_Handler"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Handler"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Resume_K9"
        Me.DataGridViewTextBoxColumn4.HeaderText = "K-9"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Resume_ID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Resume_ID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'ResumeentriesBindingNavigator
        '
        Me.ResumeentriesBindingNavigator.AddNewItem = Nothing
        Me.ResumeentriesBindingNavigator.BindingSource = Me.ResumeentriesBindingSource
        Me.ResumeentriesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ResumeentriesBindingNavigator.DeleteItem = Nothing
        Me.ResumeentriesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.btnAddResume, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.ResumeentriesBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDelete})
        Me.ResumeentriesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ResumeentriesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ResumeentriesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ResumeentriesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ResumeentriesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ResumeentriesBindingNavigator.Name = "ResumeentriesBindingNavigator"
        Me.ResumeentriesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ResumeentriesBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.ResumeentriesBindingNavigator.TabIndex = 1
        Me.ResumeentriesBindingNavigator.Text = "BindingNavigator1"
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
        'btnAddResume
        '
        Me.btnAddResume.ForeColor = System.Drawing.Color.Blue
        Me.btnAddResume.Name = "btnAddResume"
        Me.btnAddResume.Text = "Add New Resume Entry"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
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
        'ResumeentriesBindingNavigatorSaveItem
        '
        Me.ResumeentriesBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.ResumeentriesBindingNavigatorSaveItem.Name = "ResumeentriesBindingNavigatorSaveItem"
        Me.ResumeentriesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'btnDelete
        '
        Me.btnDelete.ForeColor = System.Drawing.Color.Blue
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Text = "Delete"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ResumeentriesTableAdapter
        '
        Me.ResumeentriesTableAdapter.ClearBeforeFill = True
        '
        'ResumeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(640, 458)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ResumeentriesBindingNavigator)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ResumeForm"
        Me.ShowIcon = False
        Me.Text = "K-9 Resume"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ResumeentriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResumeentriesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResumeentriesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeentriesBindingNavigator.ResumeLayout(False)
        Me.ResumeentriesBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ResumeentriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents ResumeentriesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.resumeentriesTableAdapter
    Friend WithEvents Resume_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resume_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resume_TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resume_HandlerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resume_K9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resume_EntryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResumeentriesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResumeentriesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAddResume As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ResumeentriesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
