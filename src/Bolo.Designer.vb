<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bolo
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
        Dim Bolo_NameLabel As System.Windows.Forms.Label
        Dim Bolo_DOBLabel As System.Windows.Forms.Label
        Dim Bolo_GenderLabel As System.Windows.Forms.Label
        Dim Bolo_HgtLabel As System.Windows.Forms.Label
        Dim Bolo_EyeColorLabel As System.Windows.Forms.Label
        Dim Bolo_ReasonLabel As System.Windows.Forms.Label
        Dim Bolo_NotesLabel As System.Windows.Forms.Label
        Dim SearchLabel As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BoloBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BoloVehBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.Bolo_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_DOBTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_SSNTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_GenderTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_RaceTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_HgtTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_WgtTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_EyeColorTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_HairColorTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_ReasonTextBox = New System.Windows.Forms.TextBox()
        Me.Bolo_NotesTextBox = New System.Windows.Forms.TextBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnAddVeh = New System.Windows.Forms.Button()
        Me.btnDeleteVeh = New System.Windows.Forms.Button()
        Me.BoloDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoloVehDataGridView = New System.Windows.Forms.DataGridView()
        Me.VehColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VehColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoloBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAddBolo = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BoloBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BoloTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.BoloTableAdapter()
        Me.BoloVehTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.BoloVehTableAdapter()
        Bolo_NameLabel = New System.Windows.Forms.Label()
        Bolo_DOBLabel = New System.Windows.Forms.Label()
        Bolo_GenderLabel = New System.Windows.Forms.Label()
        Bolo_HgtLabel = New System.Windows.Forms.Label()
        Bolo_EyeColorLabel = New System.Windows.Forms.Label()
        Bolo_ReasonLabel = New System.Windows.Forms.Label()
        Bolo_NotesLabel = New System.Windows.Forms.Label()
        SearchLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BoloBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoloVehBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoloDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoloVehDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoloBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoloBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bolo_NameLabel
        '
        Bolo_NameLabel.AutoSize = True
        Bolo_NameLabel.Location = New System.Drawing.Point(12, 12)
        Bolo_NameLabel.Name = "Bolo_NameLabel"
        Bolo_NameLabel.Text = "Name"
        '
        'Bolo_DOBLabel
        '
        Bolo_DOBLabel.AutoSize = True
        Bolo_DOBLabel.Location = New System.Drawing.Point(12, 39)
        Bolo_DOBLabel.Name = "Bolo_DOBLabel"
        Bolo_DOBLabel.Text = "DOB/ SSN"
        '
        'Bolo_GenderLabel
        '
        Bolo_GenderLabel.AutoSize = True
        Bolo_GenderLabel.Location = New System.Drawing.Point(12, 66)
        Bolo_GenderLabel.Name = "Bolo_GenderLabel"
        Bolo_GenderLabel.Text = "Sex/ Race"
        '
        'Bolo_HgtLabel
        '
        Bolo_HgtLabel.AutoSize = True
        Bolo_HgtLabel.Location = New System.Drawing.Point(12, 93)
        Bolo_HgtLabel.Name = "Bolo_HgtLabel"
        Bolo_HgtLabel.Text = "Hgt./ Wgt."
        '
        'Bolo_EyeColorLabel
        '
        Bolo_EyeColorLabel.AutoSize = True
        Bolo_EyeColorLabel.Location = New System.Drawing.Point(12, 120)
        Bolo_EyeColorLabel.Name = "Bolo_EyeColorLabel"
        Bolo_EyeColorLabel.Text = "Eyes/ Hair"
        '
        'Bolo_ReasonLabel
        '
        Bolo_ReasonLabel.AutoSize = True
        Bolo_ReasonLabel.Location = New System.Drawing.Point(330, 12)
        Bolo_ReasonLabel.Name = "Bolo_ReasonLabel"
        Bolo_ReasonLabel.Text = "Bolo Reason"
        '
        'Bolo_NotesLabel
        '
        Bolo_NotesLabel.AutoSize = True
        Bolo_NotesLabel.Location = New System.Drawing.Point(330, 39)
        Bolo_NotesLabel.Name = "Bolo_NotesLabel"
        Bolo_NotesLabel.Text = "Notes"
        '
        'SearchLabel
        '
        SearchLabel.AutoSize = True
        SearchLabel.ForeColor = System.Drawing.Color.Blue
        SearchLabel.Location = New System.Drawing.Point(12, 151)
        SearchLabel.Name = "SearchLabel"
        SearchLabel.Text = "Search name parts"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(700, 455)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.BoloDataGridView)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bolo People"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.BoloVehDataGridView)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Bolo Vehicles"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Bolo_NameLabel)
        Me.Panel1.Controls.Add(Me.Bolo_NameTextBox)
        Me.Panel1.Controls.Add(Bolo_DOBLabel)
        Me.Panel1.Controls.Add(Me.Bolo_DOBTextBox)
        Me.Panel1.Controls.Add(Me.Bolo_SSNTextBox)
        Me.Panel1.Controls.Add(Bolo_GenderLabel)
        Me.Panel1.Controls.Add(Me.Bolo_GenderTextBox)
        Me.Panel1.Controls.Add(Me.Bolo_RaceTextBox)
        Me.Panel1.Controls.Add(Bolo_HgtLabel)
        Me.Panel1.Controls.Add(Me.Bolo_HgtTextBox)
        Me.Panel1.Controls.Add(Me.Bolo_WgtTextBox)
        Me.Panel1.Controls.Add(Bolo_EyeColorLabel)
        Me.Panel1.Controls.Add(Me.Bolo_EyeColorTextBox)
        Me.Panel1.Controls.Add(Me.Bolo_HairColorTextBox)
        Me.Panel1.Controls.Add(Bolo_ReasonLabel)
        Me.Panel1.Controls.Add(Me.Bolo_ReasonTextBox)
        Me.Panel1.Controls.Add(Bolo_NotesLabel)
        Me.Panel1.Controls.Add(Me.Bolo_NotesTextBox)
        Me.Panel1.Controls.Add(SearchLabel)
        Me.Panel1.Controls.Add(Me.txtSearch)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.Bolo_IDTextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(692, 180)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnAddVeh)
        Me.Panel2.Controls.Add(Me.btnDeleteVeh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(692, 36)
        Me.Panel2.TabIndex = 0
        '
        'BoloBindingSource
        '
        Me.BoloBindingSource.DataMember = "Bolo"
        Me.BoloBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'BoloVehBindingSource
        '
        Me.BoloVehBindingSource.DataMember = "BoloVeh"
        Me.BoloVehBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Bolo_IDTextBox
        '
        Me.Bolo_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_ID", True))
        Me.Bolo_IDTextBox.Location = New System.Drawing.Point(300, 9)
        Me.Bolo_IDTextBox.Name = "Bolo_IDTextBox"
        Me.Bolo_IDTextBox.ReadOnly = True
        Me.Bolo_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Bolo_IDTextBox.TabStop = False
        '
        'Bolo_NameTextBox
        '
        Me.Bolo_NameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Bolo_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_Name", True))
        Me.Bolo_NameTextBox.Location = New System.Drawing.Point(90, 9)
        Me.Bolo_NameTextBox.MaxLength = 120
        Me.Bolo_NameTextBox.Name = "Bolo_NameTextBox"
        Me.Bolo_NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Bolo_NameTextBox.TabIndex = 0
        '
        'Bolo_DOBTextBox
        '
        Me.Bolo_DOBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_DOB", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.Bolo_DOBTextBox.Location = New System.Drawing.Point(90, 36)
        Me.Bolo_DOBTextBox.Name = "Bolo_DOBTextBox"
        Me.Bolo_DOBTextBox.Size = New System.Drawing.Size(95, 20)
        Me.Bolo_DOBTextBox.TabIndex = 1
        '
        'Bolo_SSNTextBox
        '
        Me.Bolo_SSNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_SSN", True))
        Me.Bolo_SSNTextBox.Location = New System.Drawing.Point(195, 36)
        Me.Bolo_SSNTextBox.MaxLength = 11
        Me.Bolo_SSNTextBox.Name = "Bolo_SSNTextBox"
        Me.Bolo_SSNTextBox.Size = New System.Drawing.Size(95, 20)
        Me.Bolo_SSNTextBox.TabIndex = 2
        '
        'Bolo_GenderTextBox
        '
        Me.Bolo_GenderTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Bolo_GenderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_Gender", True))
        Me.Bolo_GenderTextBox.Location = New System.Drawing.Point(90, 63)
        Me.Bolo_GenderTextBox.MaxLength = 1
        Me.Bolo_GenderTextBox.Name = "Bolo_GenderTextBox"
        Me.Bolo_GenderTextBox.Size = New System.Drawing.Size(30, 20)
        Me.Bolo_GenderTextBox.TabIndex = 3
        '
        'Bolo_RaceTextBox
        '
        Me.Bolo_RaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_Race", True))
        Me.Bolo_RaceTextBox.Location = New System.Drawing.Point(130, 63)
        Me.Bolo_RaceTextBox.MaxLength = 20
        Me.Bolo_RaceTextBox.Name = "Bolo_RaceTextBox"
        Me.Bolo_RaceTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Bolo_RaceTextBox.TabIndex = 4
        '
        'Bolo_HgtTextBox
        '
        Me.Bolo_HgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_Hgt", True))
        Me.Bolo_HgtTextBox.Location = New System.Drawing.Point(90, 90)
        Me.Bolo_HgtTextBox.MaxLength = 5
        Me.Bolo_HgtTextBox.Name = "Bolo_HgtTextBox"
        Me.Bolo_HgtTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Bolo_HgtTextBox.TabIndex = 5
        '
        'Bolo_WgtTextBox
        '
        Me.Bolo_WgtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_Wgt", True))
        Me.Bolo_WgtTextBox.Location = New System.Drawing.Point(150, 90)
        Me.Bolo_WgtTextBox.MaxLength = 5
        Me.Bolo_WgtTextBox.Name = "Bolo_WgtTextBox"
        Me.Bolo_WgtTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Bolo_WgtTextBox.TabIndex = 6
        '
        'Bolo_EyeColorTextBox
        '
        Me.Bolo_EyeColorTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Bolo_EyeColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_EyeColor", True))
        Me.Bolo_EyeColorTextBox.Location = New System.Drawing.Point(90, 117)
        Me.Bolo_EyeColorTextBox.MaxLength = 7
        Me.Bolo_EyeColorTextBox.Name = "Bolo_EyeColorTextBox"
        Me.Bolo_EyeColorTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Bolo_EyeColorTextBox.TabIndex = 7
        '
        'Bolo_HairColorTextBox
        '
        Me.Bolo_HairColorTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Bolo_HairColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_HairColor", True))
        Me.Bolo_HairColorTextBox.Location = New System.Drawing.Point(150, 117)
        Me.Bolo_HairColorTextBox.MaxLength = 7
        Me.Bolo_HairColorTextBox.Name = "Bolo_HairColorTextBox"
        Me.Bolo_HairColorTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Bolo_HairColorTextBox.TabIndex = 8
        '
        'Bolo_ReasonTextBox
        '
        Me.Bolo_ReasonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_Reason", True))
        Me.Bolo_ReasonTextBox.Location = New System.Drawing.Point(410, 9)
        Me.Bolo_ReasonTextBox.MaxLength = 50
        Me.Bolo_ReasonTextBox.Name = "Bolo_ReasonTextBox"
        Me.Bolo_ReasonTextBox.Size = New System.Drawing.Size(270, 20)
        Me.Bolo_ReasonTextBox.TabIndex = 9
        '
        'Bolo_NotesTextBox
        '
        Me.Bolo_NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BoloBindingSource, "Bolo_Notes", True))
        Me.Bolo_NotesTextBox.Location = New System.Drawing.Point(410, 36)
        Me.Bolo_NotesTextBox.MaxLength = 255
        Me.Bolo_NotesTextBox.Multiline = True
        Me.Bolo_NotesTextBox.Name = "Bolo_NotesTextBox"
        Me.Bolo_NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Bolo_NotesTextBox.Size = New System.Drawing.Size(270, 101)
        Me.Bolo_NotesTextBox.TabIndex = 10
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(130, 148)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(160, 20)
        Me.txtSearch.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.txtSearch, "Enter part of a name and click Search. Search with an empty box to list everyone.")
        '
        'btnSearch
        '
        Me.btnSearch.ForeColor = System.Drawing.Color.Blue
        Me.btnSearch.Location = New System.Drawing.Point(300, 146)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 24)
        Me.btnSearch.TabIndex = 12
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnAddVeh
        '
        Me.btnAddVeh.ForeColor = System.Drawing.Color.Blue
        Me.btnAddVeh.Location = New System.Drawing.Point(8, 6)
        Me.btnAddVeh.Name = "btnAddVeh"
        Me.btnAddVeh.Size = New System.Drawing.Size(130, 24)
        Me.btnAddVeh.TabIndex = 0
        Me.btnAddVeh.Text = "Add Bolo Vehicle"
        Me.btnAddVeh.UseVisualStyleBackColor = True
        '
        'btnDeleteVeh
        '
        Me.btnDeleteVeh.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteVeh.Location = New System.Drawing.Point(148, 6)
        Me.btnDeleteVeh.Name = "btnDeleteVeh"
        Me.btnDeleteVeh.Size = New System.Drawing.Size(130, 24)
        Me.btnDeleteVeh.TabIndex = 1
        Me.btnDeleteVeh.Text = "Delete Bolo Vehicle"
        Me.btnDeleteVeh.UseVisualStyleBackColor = True
        '
        'BoloDataGridView
        '
        Me.BoloDataGridView.AllowUserToAddRows = False
        Me.BoloDataGridView.AutoGenerateColumns = False
        Me.BoloDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.BoloDataGridView.DataSource = Me.BoloBindingSource
        Me.BoloDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BoloDataGridView.Name = "BoloDataGridView"
        Me.BoloDataGridView.ReadOnly = True
        Me.BoloDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Bolo_Name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Bolo_DOB"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DOB"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Bolo_Reason"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Reason"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Bolo_ID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Bolo_ID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'BoloVehDataGridView
        '
        Me.BoloVehDataGridView.AllowUserToAddRows = False
        Me.BoloVehDataGridView.AutoGenerateColumns = False
        Me.BoloVehDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VehColumn1, Me.VehColumn2, Me.VehColumn3, Me.VehColumn4, Me.VehColumn5, Me.VehColumn6, Me.VehColumn7, Me.VehColumn8, Me.VehColumn9, Me.VehColumn10, Me.VehColumn11})
        Me.BoloVehDataGridView.DataSource = Me.BoloVehBindingSource
        Me.BoloVehDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BoloVehDataGridView.Name = "BoloVehDataGridView"
        Me.BoloVehDataGridView.TabIndex = 1
        '
        'VehColumn1
        '
        Me.VehColumn1.DataPropertyName = "BoloVeh_LICnum"
        Me.VehColumn1.HeaderText = "Lic #"
        Me.VehColumn1.MaxInputLength = 50
        Me.VehColumn1.Name = "VehColumn1"
        Me.VehColumn1.Width = 70
        '
        'VehColumn2
        '
        Me.VehColumn2.DataPropertyName = "BoloVeh_LICstate"
        Me.VehColumn2.HeaderText = "State"
        Me.VehColumn2.MaxInputLength = 50
        Me.VehColumn2.Name = "VehColumn2"
        Me.VehColumn2.Width = 40
        '
        'VehColumn3
        '
        Me.VehColumn3.DataPropertyName = "BoloVeh_VEHyear"
        Me.VehColumn3.HeaderText = "Veh Yr"
        Me.VehColumn3.MaxInputLength = 50
        Me.VehColumn3.Name = "VehColumn3"
        Me.VehColumn3.Width = 45
        '
        'VehColumn4
        '
        Me.VehColumn4.DataPropertyName = "BoloVeh_VEHmake"
        Me.VehColumn4.HeaderText = "Make"
        Me.VehColumn4.MaxInputLength = 50
        Me.VehColumn4.Name = "VehColumn4"
        Me.VehColumn4.Width = 70
        '
        'VehColumn5
        '
        Me.VehColumn5.DataPropertyName = "BoloVeh_VEHmodel"
        Me.VehColumn5.HeaderText = "Model"
        Me.VehColumn5.MaxInputLength = 50
        Me.VehColumn5.Name = "VehColumn5"
        Me.VehColumn5.Width = 70
        '
        'VehColumn6
        '
        Me.VehColumn6.DataPropertyName = "BoloVeh_VEHstyle"
        Me.VehColumn6.HeaderText = "Style"
        Me.VehColumn6.MaxInputLength = 50
        Me.VehColumn6.Name = "VehColumn6"
        Me.VehColumn6.Width = 50
        '
        'VehColumn7
        '
        Me.VehColumn7.DataPropertyName = "BoloVeh_VIN"
        Me.VehColumn7.HeaderText = "VIN"
        Me.VehColumn7.MaxInputLength = 50
        Me.VehColumn7.Name = "VehColumn7"
        '
        'VehColumn8
        '
        Me.VehColumn8.DataPropertyName = "BoloVeh_color1"
        Me.VehColumn8.HeaderText = "Color 1"
        Me.VehColumn8.MaxInputLength = 10
        Me.VehColumn8.Name = "VehColumn8"
        Me.VehColumn8.Width = 50
        '
        'VehColumn9
        '
        Me.VehColumn9.DataPropertyName = "BoloVeh_color2"
        Me.VehColumn9.HeaderText = "Color 2"
        Me.VehColumn9.MaxInputLength = 10
        Me.VehColumn9.Name = "VehColumn9"
        Me.VehColumn9.Width = 50
        '
        'VehColumn10
        '
        Me.VehColumn10.DataPropertyName = "BoloVeh_Reason"
        Me.VehColumn10.HeaderText = "Bolo Reason"
        Me.VehColumn10.MaxInputLength = 50
        Me.VehColumn10.Name = "VehColumn10"
        '
        'VehColumn11
        '
        Me.VehColumn11.DataPropertyName = "BoloVeh_Notes"
        Me.VehColumn11.HeaderText = "Notes"
        Me.VehColumn11.MaxInputLength = 255
        Me.VehColumn11.Name = "VehColumn11"
        Me.VehColumn11.Width = 150
        '
        'BoloBindingNavigator
        '
        Me.BoloBindingNavigator.AddNewItem = Nothing
        Me.BoloBindingNavigator.BindingSource = Me.BoloBindingSource
        Me.BoloBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BoloBindingNavigator.DeleteItem = Nothing
        Me.BoloBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.btnAddBolo, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.BoloBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDelete})
        Me.BoloBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BoloBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BoloBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BoloBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BoloBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BoloBindingNavigator.Name = "BoloBindingNavigator"
        Me.BoloBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BoloBindingNavigator.Size = New System.Drawing.Size(700, 25)
        Me.BoloBindingNavigator.TabIndex = 1
        Me.BoloBindingNavigator.Text = "BindingNavigator1"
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
        'btnAddBolo
        '
        Me.btnAddBolo.ForeColor = System.Drawing.Color.Blue
        Me.btnAddBolo.Name = "btnAddBolo"
        Me.btnAddBolo.Text = "Add Bolo Person"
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
        'BoloBindingNavigatorSaveItem
        '
        Me.BoloBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.BoloBindingNavigatorSaveItem.Name = "BoloBindingNavigatorSaveItem"
        Me.BoloBindingNavigatorSaveItem.Text = "Save Data"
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
        'BoloTableAdapter
        '
        Me.BoloTableAdapter.ClearBeforeFill = True
        '
        'BoloVehTableAdapter
        '
        Me.BoloVehTableAdapter.ClearBeforeFill = True
        '
        'Bolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(700, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BoloBindingNavigator)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Bolo"
        Me.ShowIcon = False
        Me.Text = "Bolo Entries"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.BoloBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoloVehBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoloDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoloVehDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoloBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoloBindingNavigator.ResumeLayout(False)
        Me.BoloBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BoloBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BoloVehBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents BoloTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.BoloTableAdapter
    Friend WithEvents BoloVehTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.BoloVehTableAdapter
    Friend WithEvents Bolo_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_DOBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_SSNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_GenderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_RaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_HgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_WgtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_EyeColorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_HairColorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_ReasonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bolo_NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnAddVeh As System.Windows.Forms.Button
    Friend WithEvents btnDeleteVeh As System.Windows.Forms.Button
    Friend WithEvents BoloDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoloVehDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VehColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoloBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAddBolo As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BoloBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
