<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cites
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
        Dim Cite_NumberLabel As System.Windows.Forms.Label
        Dim Cite_IdentNumLabel As System.Windows.Forms.Label
        Dim Cite_DateLabel As System.Windows.Forms.Label
        Dim Cite_ChargeLabel As System.Windows.Forms.Label
        Dim Cite_TypeLabel As System.Windows.Forms.Label
        Dim Cite_NameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cites))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Button1 = New System.Windows.Forms.Button
        Me.Cite_TypeComboBox = New System.Windows.Forms.ComboBox
        Me.CiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDailyLog = New WELDEFEN.DsDailyLog
        Me.btnCiteName = New System.Windows.Forms.Button
        Me.Cite_NameTextBox = New System.Windows.Forms.TextBox
        Me.Cite_DateTextBox = New System.Windows.Forms.TextBox
        Me.Cite_ChargeComboBox = New System.Windows.Forms.ComboBox
        Me.Cite_IDTextBox = New System.Windows.Forms.TextBox
        Me.Log_IDTextBox = New System.Windows.Forms.TextBox
        Me.Cite_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Cite_IdentNumTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CiteDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.CiteTableAdapter = New WELDEFEN.DsDailyLogTableAdapters.CiteTableAdapter
        Me.CiteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnAddCite = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CiteBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteCite = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Cite_NumberLabel = New System.Windows.Forms.Label
        Cite_IdentNumLabel = New System.Windows.Forms.Label
        Cite_DateLabel = New System.Windows.Forms.Label
        Cite_ChargeLabel = New System.Windows.Forms.Label
        Cite_TypeLabel = New System.Windows.Forms.Label
        Cite_NameLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.CiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDailyLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CiteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CiteBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cite_NumberLabel
        '
        Cite_NumberLabel.AutoSize = True
        Cite_NumberLabel.Location = New System.Drawing.Point(8, 101)
        Cite_NumberLabel.Name = "Cite_NumberLabel"
        Cite_NumberLabel.Size = New System.Drawing.Size(70, 13)
        Cite_NumberLabel.TabIndex = 4
        Cite_NumberLabel.Text = "Code number"
        '
        'Cite_IdentNumLabel
        '
        Cite_IdentNumLabel.AutoSize = True
        Cite_IdentNumLabel.Location = New System.Drawing.Point(270, 75)
        Cite_IdentNumLabel.Name = "Cite_IdentNumLabel"
        Cite_IdentNumLabel.Size = New System.Drawing.Size(67, 13)
        Cite_IdentNumLabel.TabIndex = 12
        Cite_IdentNumLabel.Text = "Cite/Arrest #"
        '
        'Cite_DateLabel
        '
        Cite_DateLabel.AutoSize = True
        Cite_DateLabel.Location = New System.Drawing.Point(309, 101)
        Cite_DateLabel.Name = "Cite_DateLabel"
        Cite_DateLabel.Size = New System.Drawing.Size(30, 13)
        Cite_DateLabel.TabIndex = 14
        Cite_DateLabel.Text = "Date"
        '
        'Cite_ChargeLabel
        '
        Cite_ChargeLabel.AutoSize = True
        Cite_ChargeLabel.Location = New System.Drawing.Point(37, 79)
        Cite_ChargeLabel.Name = "Cite_ChargeLabel"
        Cite_ChargeLabel.Size = New System.Drawing.Size(41, 13)
        Cite_ChargeLabel.TabIndex = 15
        Cite_ChargeLabel.Text = "Charge"
        '
        'Cite_TypeLabel
        '
        Cite_TypeLabel.AutoSize = True
        Cite_TypeLabel.Location = New System.Drawing.Point(47, 52)
        Cite_TypeLabel.Name = "Cite_TypeLabel"
        Cite_TypeLabel.Size = New System.Drawing.Size(31, 13)
        Cite_TypeLabel.TabIndex = 16
        Cite_TypeLabel.Text = "Type"
        '
        'Cite_NameLabel
        '
        Cite_NameLabel.AutoSize = True
        Cite_NameLabel.Location = New System.Drawing.Point(280, 48)
        Cite_NameLabel.Name = "Cite_NameLabel"
        Cite_NameLabel.Size = New System.Drawing.Size(57, 13)
        Cite_NameLabel.TabIndex = 17
        Cite_NameLabel.Text = "Defendant"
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cite_TypeComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnCiteName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cite_NameTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cite_DateTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Cite_NameLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Cite_TypeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Cite_ChargeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cite_ChargeComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cite_IDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_IDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Cite_NumberLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cite_NumberTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Cite_IdentNumLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cite_IdentNumTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Cite_DateLabel)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CiteDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(583, 353)
        Me.SplitContainer1.SplitterDistance = 150
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button1.Location = New System.Drawing.Point(527, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Button1, "Edit name information")
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Cite_TypeComboBox
        '
        Me.Cite_TypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cite_TypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cite_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Cite_Type", True))
        Me.Cite_TypeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cite_TypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.Cite_TypeComboBox.FormattingEnabled = True
        Me.Cite_TypeComboBox.Items.AddRange(New Object() {"Arrest", "Citation", "Warning", "Summons", "Other"})
        Me.Cite_TypeComboBox.Location = New System.Drawing.Point(84, 47)
        Me.Cite_TypeComboBox.Name = "Cite_TypeComboBox"
        Me.Cite_TypeComboBox.Size = New System.Drawing.Size(173, 22)
        Me.Cite_TypeComboBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Cite_TypeComboBox, "Select the type of action taken")
        '
        'CiteBindingSource
        '
        Me.CiteBindingSource.DataMember = "Cite"
        Me.CiteBindingSource.DataSource = Me.DsDailyLog
        '
        'DsDailyLog
        '
        Me.DsDailyLog.DataSetName = "DsDailyLog"
        Me.DsDailyLog.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCiteName
        '
        Me.btnCiteName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCiteName.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnCiteName.Image = CType(resources.GetObject("btnCiteName.Image"), System.Drawing.Image)
        Me.btnCiteName.Location = New System.Drawing.Point(527, 45)
        Me.btnCiteName.Name = "btnCiteName"
        Me.btnCiteName.Size = New System.Drawing.Size(28, 23)
        Me.btnCiteName.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnCiteName, "Edit name information")
        Me.btnCiteName.UseVisualStyleBackColor = True
        '
        'Cite_NameTextBox
        '
        Me.Cite_NameTextBox.BackColor = System.Drawing.Color.White
        Me.Cite_NameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cite_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Cite_Name", True))
        Me.Cite_NameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cite_NameTextBox.ForeColor = System.Drawing.Color.Black
        Me.Cite_NameTextBox.Location = New System.Drawing.Point(345, 48)
        Me.Cite_NameTextBox.Name = "Cite_NameTextBox"
        Me.Cite_NameTextBox.ReadOnly = True
        Me.Cite_NameTextBox.Size = New System.Drawing.Size(177, 20)
        Me.Cite_NameTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Cite_NameTextBox, "Click on the magnifying glass to edit name information")
        '
        'Cite_DateTextBox
        '
        Me.Cite_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Cite_Date", True))
        Me.Cite_DateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cite_DateTextBox.ForeColor = System.Drawing.Color.Black
        Me.Cite_DateTextBox.Location = New System.Drawing.Point(345, 98)
        Me.Cite_DateTextBox.Name = "Cite_DateTextBox"
        Me.Cite_DateTextBox.Size = New System.Drawing.Size(177, 20)
        Me.Cite_DateTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Cite_DateTextBox, "Date action taken")
        '
        'Cite_ChargeComboBox
        '
        Me.Cite_ChargeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cite_ChargeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cite_ChargeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Cite_Charge", True))
        Me.Cite_ChargeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cite_ChargeComboBox.ForeColor = System.Drawing.Color.Black
        Me.Cite_ChargeComboBox.FormattingEnabled = True
        Me.Cite_ChargeComboBox.Location = New System.Drawing.Point(84, 72)
        Me.Cite_ChargeComboBox.Name = "Cite_ChargeComboBox"
        Me.Cite_ChargeComboBox.Size = New System.Drawing.Size(173, 22)
        Me.Cite_ChargeComboBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Cite_ChargeComboBox, "Enter the charge here")
        '
        'Cite_IDTextBox
        '
        Me.Cite_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Cite_ID", True))
        Me.Cite_IDTextBox.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cite_IDTextBox.ForeColor = System.Drawing.Color.Black
        Me.Cite_IDTextBox.Location = New System.Drawing.Point(203, 50)
        Me.Cite_IDTextBox.Name = "Cite_IDTextBox"
        Me.Cite_IDTextBox.Size = New System.Drawing.Size(16, 17)
        Me.Cite_IDTextBox.TabIndex = 1
        Me.Cite_IDTextBox.TabStop = False
        '
        'Log_IDTextBox
        '
        Me.Log_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Log_ID", True))
        Me.Log_IDTextBox.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_IDTextBox.ForeColor = System.Drawing.Color.Black
        Me.Log_IDTextBox.Location = New System.Drawing.Point(225, 50)
        Me.Log_IDTextBox.Name = "Log_IDTextBox"
        Me.Log_IDTextBox.Size = New System.Drawing.Size(16, 17)
        Me.Log_IDTextBox.TabIndex = 3
        Me.Log_IDTextBox.TabStop = False
        '
        'Cite_NumberTextBox
        '
        Me.Cite_NumberTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cite_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Cite_Number", True))
        Me.Cite_NumberTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cite_NumberTextBox.ForeColor = System.Drawing.Color.Black
        Me.Cite_NumberTextBox.Location = New System.Drawing.Point(84, 98)
        Me.Cite_NumberTextBox.Name = "Cite_NumberTextBox"
        Me.Cite_NumberTextBox.Size = New System.Drawing.Size(173, 20)
        Me.Cite_NumberTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Cite_NumberTextBox, "Code # for the above charge")
        '
        'Cite_IdentNumTextBox
        '
        Me.Cite_IdentNumTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cite_IdentNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CiteBindingSource, "Cite_IdentNum", True))
        Me.Cite_IdentNumTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cite_IdentNumTextBox.ForeColor = System.Drawing.Color.Black
        Me.Cite_IdentNumTextBox.Location = New System.Drawing.Point(345, 73)
        Me.Cite_IdentNumTextBox.Name = "Cite_IdentNumTextBox"
        Me.Cite_IdentNumTextBox.Size = New System.Drawing.Size(177, 20)
        Me.Cite_IdentNumTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Cite_IdentNumTextBox, "Citation, arrest or other identifying #")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 14)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Listing of Arrests/ Citations and Warnings for the current Daily Log entry."
        '
        'CiteDataGridView
        '
        Me.CiteDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CiteDataGridView.AutoGenerateColumns = False
        Me.CiteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.CiteDataGridView.DataSource = Me.CiteBindingSource
        Me.CiteDataGridView.Location = New System.Drawing.Point(0, 18)
        Me.CiteDataGridView.Name = "CiteDataGridView"
        Me.CiteDataGridView.RowTemplate.Height = 24
        Me.CiteDataGridView.Size = New System.Drawing.Size(583, 181)
        Me.CiteDataGridView.TabIndex = 0
        Me.CiteDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Cite_Type"
        Me.DataGridViewTextBoxColumn5.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Cite_IdentNum"
        Me.DataGridViewTextBoxColumn7.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cite_Number"
        Me.DataGridViewTextBoxColumn3.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Cite_Charge"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Charge"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Cite_Name"
        Me.DataGridViewTextBoxColumn6.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Cite_Date"
        Me.DataGridViewTextBoxColumn8.FillWeight = 45.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Cite_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Cite_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Log_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Log_ID"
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
        'CiteTableAdapter
        '
        Me.CiteTableAdapter.ClearBeforeFill = True
        '
        'CiteBindingNavigator
        '
        Me.CiteBindingNavigator.AddNewItem = Nothing
        Me.CiteBindingNavigator.BindingSource = Me.CiteBindingSource
        Me.CiteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CiteBindingNavigator.DeleteItem = Nothing
        Me.CiteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnAddCite, Me.BindingNavigatorSeparator2, Me.CiteBindingNavigatorSaveItem, Me.BindingNavigatorSeparator, Me.btnDeleteCite})
        Me.CiteBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CiteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CiteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CiteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CiteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CiteBindingNavigator.Name = "CiteBindingNavigator"
        Me.CiteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CiteBindingNavigator.Size = New System.Drawing.Size(583, 25)
        Me.CiteBindingNavigator.TabIndex = 1
        Me.CiteBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnExit.Text = "Close"
        Me.btnExit.ToolTipText = "Close this form"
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
        'btnAddCite
        '
        Me.btnAddCite.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCite.ForeColor = System.Drawing.Color.Blue
        Me.btnAddCite.Image = CType(resources.GetObject("btnAddCite.Image"), System.Drawing.Image)
        Me.btnAddCite.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddCite.Name = "btnAddCite"
        Me.btnAddCite.Size = New System.Drawing.Size(132, 22)
        Me.btnAddCite.Text = "&Add Citation/Arrest"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CiteBindingNavigatorSaveItem
        '
        Me.CiteBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CiteBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.CiteBindingNavigatorSaveItem.Image = CType(resources.GetObject("CiteBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CiteBindingNavigatorSaveItem.Name = "CiteBindingNavigatorSaveItem"
        Me.CiteBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.CiteBindingNavigatorSaveItem.Text = "&Save"
        Me.CiteBindingNavigatorSaveItem.ToolTipText = "Save data"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteCite
        '
        Me.btnDeleteCite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteCite.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteCite.Image = CType(resources.GetObject("btnDeleteCite.Image"), System.Drawing.Image)
        Me.btnDeleteCite.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteCite.Name = "btnDeleteCite"
        Me.btnDeleteCite.Size = New System.Drawing.Size(93, 22)
        Me.btnDeleteCite.Text = "&Delete Entry"
        Me.btnDeleteCite.ToolTipText = "Delete the selected Entry"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Cites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(583, 353)
        Me.ControlBox = False
        Me.Controls.Add(Me.CiteBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Cites"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arrests/Citation/Warnings"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.CiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDailyLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CiteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CiteBindingNavigator.ResumeLayout(False)
        Me.CiteBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Cite_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Log_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cite_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cite_IdentNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cite_ChargeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DsDailyLog As WELDEFEN.DsDailyLog
    Friend WithEvents CiteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CiteTableAdapter As WELDEFEN.DsDailyLogTableAdapters.CiteTableAdapter
    Friend WithEvents CiteBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CiteBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Cite_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAddCite As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteCite As System.Windows.Forms.ToolStripButton
    Friend WithEvents CiteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnCiteName As System.Windows.Forms.Button
    Friend WithEvents Cite_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cite_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
