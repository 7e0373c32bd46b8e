<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Suspects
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
        Dim SUS_LastLabel As System.Windows.Forms.Label
        Dim SUS_DOBLabel As System.Windows.Forms.Label
        Dim SUS_HGTLabel As System.Windows.Forms.Label
        Dim SUS_TypeLabel As System.Windows.Forms.Label
        Dim SUS_ArrestedLabel As System.Windows.Forms.Label
        Dim SUS_JailedAtLabel As System.Windows.Forms.Label
        Dim SUS_DateOfOccLabel As System.Windows.Forms.Label
        Dim SUS_ChargesLabel As System.Windows.Forms.Label
        Dim SUS_AddressLabel As System.Windows.Forms.Label
        Dim SUS_CityLabel As System.Windows.Forms.Label
        Dim SUS_PhoneLabel As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnNameInsert = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SuspectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet()
        Me.SUS_IDTextBox = New System.Windows.Forms.TextBox()
        Me.USE_IDTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_LastTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_FirstTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_MiddleTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_DOBTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_SSNTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_HGTTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_WGTTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.SUS_ArrestedComboBox = New System.Windows.Forms.ComboBox()
        Me.SUS_JailedAtTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_DateOfOccTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_ChargesTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_AddressTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_CityTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_StateTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_ZipTextBox = New System.Windows.Forms.TextBox()
        Me.SUS_PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.SuspectsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuspectsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.btnAddSuspect = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.SuspectsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspectsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.suspectsTableAdapter()
        SUS_LastLabel = New System.Windows.Forms.Label()
        SUS_DOBLabel = New System.Windows.Forms.Label()
        SUS_HGTLabel = New System.Windows.Forms.Label()
        SUS_TypeLabel = New System.Windows.Forms.Label()
        SUS_ArrestedLabel = New System.Windows.Forms.Label()
        SUS_JailedAtLabel = New System.Windows.Forms.Label()
        SUS_DateOfOccLabel = New System.Windows.Forms.Label()
        SUS_ChargesLabel = New System.Windows.Forms.Label()
        SUS_AddressLabel = New System.Windows.Forms.Label()
        SUS_CityLabel = New System.Windows.Forms.Label()
        SUS_PhoneLabel = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SuspectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuspectsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuspectsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspectsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'SUS_LastLabel
        '
        SUS_LastLabel.AutoSize = True
        SUS_LastLabel.Location = New System.Drawing.Point(11, 15)
        SUS_LastLabel.Name = "SUS_LastLabel"
        SUS_LastLabel.Text = "Name (Last/ First/ Middle)"
        '
        'SUS_DOBLabel
        '
        SUS_DOBLabel.AutoSize = True
        SUS_DOBLabel.Location = New System.Drawing.Point(11, 42)
        SUS_DOBLabel.Name = "SUS_DOBLabel"
        SUS_DOBLabel.Text = "DOB/ SSN"
        '
        'SUS_HGTLabel
        '
        SUS_HGTLabel.AutoSize = True
        SUS_HGTLabel.Location = New System.Drawing.Point(11, 69)
        SUS_HGTLabel.Name = "SUS_HGTLabel"
        SUS_HGTLabel.Text = "Hgt./ Wgt."
        '
        'SUS_TypeLabel
        '
        SUS_TypeLabel.AutoSize = True
        SUS_TypeLabel.Location = New System.Drawing.Point(290, 69)
        SUS_TypeLabel.Name = "SUS_TypeLabel"
        SUS_TypeLabel.Text = "Entry Type"
        '
        'SUS_ArrestedLabel
        '
        SUS_ArrestedLabel.AutoSize = True
        SUS_ArrestedLabel.Location = New System.Drawing.Point(10, 22)
        SUS_ArrestedLabel.Name = "SUS_ArrestedLabel"
        SUS_ArrestedLabel.Text = "Arrested"
        '
        'SUS_JailedAtLabel
        '
        SUS_JailedAtLabel.AutoSize = True
        SUS_JailedAtLabel.Location = New System.Drawing.Point(130, 22)
        SUS_JailedAtLabel.Name = "SUS_JailedAtLabel"
        SUS_JailedAtLabel.Text = "Jailed At"
        '
        'SUS_DateOfOccLabel
        '
        SUS_DateOfOccLabel.AutoSize = True
        SUS_DateOfOccLabel.Location = New System.Drawing.Point(350, 22)
        SUS_DateOfOccLabel.Name = "SUS_DateOfOccLabel"
        SUS_DateOfOccLabel.Text = "Date of Occ."
        '
        'SUS_ChargesLabel
        '
        SUS_ChargesLabel.AutoSize = True
        SUS_ChargesLabel.Location = New System.Drawing.Point(10, 49)
        SUS_ChargesLabel.Name = "SUS_ChargesLabel"
        SUS_ChargesLabel.Text = "Charges"
        '
        'SUS_AddressLabel
        '
        SUS_AddressLabel.AutoSize = True
        SUS_AddressLabel.Location = New System.Drawing.Point(11, 15)
        SUS_AddressLabel.Name = "SUS_AddressLabel"
        SUS_AddressLabel.Text = "Address"
        '
        'SUS_CityLabel
        '
        SUS_CityLabel.AutoSize = True
        SUS_CityLabel.Location = New System.Drawing.Point(11, 42)
        SUS_CityLabel.Name = "SUS_CityLabel"
        SUS_CityLabel.Text = "City/ State/ Zip"
        '
        'SUS_PhoneLabel
        '
        SUS_PhoneLabel.AutoSize = True
        SUS_PhoneLabel.Location = New System.Drawing.Point(11, 69)
        SUS_PhoneLabel.Name = "SUS_PhoneLabel"
        SUS_PhoneLabel.Text = "Phone"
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
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnNameInsert)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SUS_IDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.USE_IDTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.SuspectsDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(640, 433)
        Me.SplitContainer1.SplitterDistance = 230
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(560, 200)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(SUS_LastLabel)
        Me.TabPage1.Controls.Add(Me.SUS_LastTextBox)
        Me.TabPage1.Controls.Add(Me.SUS_FirstTextBox)
        Me.TabPage1.Controls.Add(Me.SUS_MiddleTextBox)
        Me.TabPage1.Controls.Add(SUS_DOBLabel)
        Me.TabPage1.Controls.Add(Me.SUS_DOBTextBox)
        Me.TabPage1.Controls.Add(Me.SUS_SSNTextBox)
        Me.TabPage1.Controls.Add(SUS_HGTLabel)
        Me.TabPage1.Controls.Add(Me.SUS_HGTTextBox)
        Me.TabPage1.Controls.Add(Me.SUS_WGTTextBox)
        Me.TabPage1.Controls.Add(SUS_TypeLabel)
        Me.TabPage1.Controls.Add(Me.SUS_TypeComboBox)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(552, 173)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Subject Information"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(SUS_AddressLabel)
        Me.TabPage2.Controls.Add(Me.SUS_AddressTextBox)
        Me.TabPage2.Controls.Add(SUS_CityLabel)
        Me.TabPage2.Controls.Add(Me.SUS_CityTextBox)
        Me.TabPage2.Controls.Add(Me.SUS_StateTextBox)
        Me.TabPage2.Controls.Add(Me.SUS_ZipTextBox)
        Me.TabPage2.Controls.Add(SUS_PhoneLabel)
        Me.TabPage2.Controls.Add(Me.SUS_PhoneTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(552, 173)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Address"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(SUS_ArrestedLabel)
        Me.GroupBox1.Controls.Add(Me.SUS_ArrestedComboBox)
        Me.GroupBox1.Controls.Add(SUS_JailedAtLabel)
        Me.GroupBox1.Controls.Add(Me.SUS_JailedAtTextBox)
        Me.GroupBox1.Controls.Add(SUS_DateOfOccLabel)
        Me.GroupBox1.Controls.Add(Me.SUS_DateOfOccTextBox)
        Me.GroupBox1.Controls.Add(SUS_ChargesLabel)
        Me.GroupBox1.Controls.Add(Me.SUS_ChargesTextBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 75)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Arrest Information"
        '
        'btnNameInsert
        '
        Me.btnNameInsert.Image = My.Resources.Resources.ZoomHS
        Me.btnNameInsert.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNameInsert.Location = New System.Drawing.Point(574, 29)
        Me.btnNameInsert.Name = "btnNameInsert"
        Me.btnNameInsert.Size = New System.Drawing.Size(26, 22)
        Me.btnNameInsert.TabIndex = 1
        Me.btnNameInsert.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnNameInsert, "Click here to insert the subject's information from NameBase.")
        Me.btnNameInsert.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(0, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Listing of Suspects involved in the currently selected Usage."
        '
        'SuspectsBindingSource
        '
        Me.SuspectsBindingSource.DataMember = "suspects"
        Me.SuspectsBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SUS_IDTextBox
        '
        Me.SUS_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_ID", True))
        Me.SUS_IDTextBox.Location = New System.Drawing.Point(574, 80)
        Me.SUS_IDTextBox.Name = "SUS_IDTextBox"
        Me.SUS_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.SUS_IDTextBox.TabStop = False
        '
        'USE_IDTextBox
        '
        Me.USE_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "USE_ID", True))
        Me.USE_IDTextBox.Location = New System.Drawing.Point(590, 80)
        Me.USE_IDTextBox.Name = "USE_IDTextBox"
        Me.USE_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.USE_IDTextBox.TabStop = False
        '
        'SUS_LastTextBox
        '
        Me.SUS_LastTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SUS_LastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Last", True))
        Me.SUS_LastTextBox.Location = New System.Drawing.Point(150, 12)
        Me.SUS_LastTextBox.MaxLength = 35
        Me.SUS_LastTextBox.Name = "SUS_LastTextBox"
        Me.SUS_LastTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SUS_LastTextBox.TabIndex = 0
        '
        'SUS_FirstTextBox
        '
        Me.SUS_FirstTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SUS_FirstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_First", True))
        Me.SUS_FirstTextBox.Location = New System.Drawing.Point(286, 12)
        Me.SUS_FirstTextBox.MaxLength = 35
        Me.SUS_FirstTextBox.Name = "SUS_FirstTextBox"
        Me.SUS_FirstTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SUS_FirstTextBox.TabIndex = 1
        '
        'SUS_MiddleTextBox
        '
        Me.SUS_MiddleTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SUS_MiddleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Middle", True))
        Me.SUS_MiddleTextBox.Location = New System.Drawing.Point(412, 12)
        Me.SUS_MiddleTextBox.MaxLength = 35
        Me.SUS_MiddleTextBox.Name = "SUS_MiddleTextBox"
        Me.SUS_MiddleTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SUS_MiddleTextBox.TabIndex = 2
        '
        'SUS_DOBTextBox
        '
        Me.SUS_DOBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_DOB", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.SUS_DOBTextBox.Location = New System.Drawing.Point(150, 39)
        Me.SUS_DOBTextBox.Name = "SUS_DOBTextBox"
        Me.SUS_DOBTextBox.Size = New System.Drawing.Size(90, 20)
        Me.SUS_DOBTextBox.TabIndex = 3
        '
        'SUS_SSNTextBox
        '
        Me.SUS_SSNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_SSN", True))
        Me.SUS_SSNTextBox.Location = New System.Drawing.Point(246, 39)
        Me.SUS_SSNTextBox.MaxLength = 11
        Me.SUS_SSNTextBox.Name = "SUS_SSNTextBox"
        Me.SUS_SSNTextBox.Size = New System.Drawing.Size(90, 20)
        Me.SUS_SSNTextBox.TabIndex = 4
        '
        'SUS_HGTTextBox
        '
        Me.SUS_HGTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_HGT", True))
        Me.SUS_HGTTextBox.Location = New System.Drawing.Point(150, 66)
        Me.SUS_HGTTextBox.MaxLength = 8
        Me.SUS_HGTTextBox.Name = "SUS_HGTTextBox"
        Me.SUS_HGTTextBox.Size = New System.Drawing.Size(60, 20)
        Me.SUS_HGTTextBox.TabIndex = 5
        '
        'SUS_WGTTextBox
        '
        Me.SUS_WGTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_WGT", True))
        Me.SUS_WGTTextBox.Location = New System.Drawing.Point(216, 66)
        Me.SUS_WGTTextBox.MaxLength = 4
        Me.SUS_WGTTextBox.Name = "SUS_WGTTextBox"
        Me.SUS_WGTTextBox.Size = New System.Drawing.Size(50, 20)
        Me.SUS_WGTTextBox.TabIndex = 6
        '
        'SUS_TypeComboBox
        '
        Me.SUS_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Type", True))
        Me.SUS_TypeComboBox.FormattingEnabled = True
        Me.SUS_TypeComboBox.Items.AddRange(New Object() {"Suspect", "Victim", "Offender", "Witness"})
        Me.SUS_TypeComboBox.Location = New System.Drawing.Point(350, 66)
        Me.SUS_TypeComboBox.MaxLength = 50
        Me.SUS_TypeComboBox.Name = "SUS_TypeComboBox"
        Me.SUS_TypeComboBox.Size = New System.Drawing.Size(130, 22)
        Me.SUS_TypeComboBox.TabIndex = 7
        '
        'SUS_ArrestedComboBox
        '
        Me.SUS_ArrestedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Arrested", True))
        Me.SUS_ArrestedComboBox.FormattingEnabled = True
        Me.SUS_ArrestedComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.SUS_ArrestedComboBox.Location = New System.Drawing.Point(70, 19)
        Me.SUS_ArrestedComboBox.MaxLength = 3
        Me.SUS_ArrestedComboBox.Name = "SUS_ArrestedComboBox"
        Me.SUS_ArrestedComboBox.Size = New System.Drawing.Size(50, 22)
        Me.SUS_ArrestedComboBox.TabIndex = 0
        '
        'SUS_JailedAtTextBox
        '
        Me.SUS_JailedAtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_JailedAt", True))
        Me.SUS_JailedAtTextBox.Location = New System.Drawing.Point(190, 19)
        Me.SUS_JailedAtTextBox.MaxLength = 50
        Me.SUS_JailedAtTextBox.Name = "SUS_JailedAtTextBox"
        Me.SUS_JailedAtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.SUS_JailedAtTextBox.TabIndex = 1
        '
        'SUS_DateOfOccTextBox
        '
        Me.SUS_DateOfOccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_DateOfOcc", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.SUS_DateOfOccTextBox.Location = New System.Drawing.Point(420, 19)
        Me.SUS_DateOfOccTextBox.Name = "SUS_DateOfOccTextBox"
        Me.SUS_DateOfOccTextBox.Size = New System.Drawing.Size(90, 20)
        Me.SUS_DateOfOccTextBox.TabIndex = 2
        '
        'SUS_ChargesTextBox
        '
        Me.SUS_ChargesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Charges", True))
        Me.SUS_ChargesTextBox.Location = New System.Drawing.Point(70, 46)
        Me.SUS_ChargesTextBox.MaxLength = 255
        Me.SUS_ChargesTextBox.Name = "SUS_ChargesTextBox"
        Me.SUS_ChargesTextBox.Size = New System.Drawing.Size(440, 20)
        Me.SUS_ChargesTextBox.TabIndex = 3
        '
        'SUS_AddressTextBox
        '
        Me.SUS_AddressTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SUS_AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Address", True))
        Me.SUS_AddressTextBox.Location = New System.Drawing.Point(150, 12)
        Me.SUS_AddressTextBox.MaxLength = 50
        Me.SUS_AddressTextBox.Name = "SUS_AddressTextBox"
        Me.SUS_AddressTextBox.Size = New System.Drawing.Size(290, 20)
        Me.SUS_AddressTextBox.TabIndex = 0
        '
        'SUS_CityTextBox
        '
        Me.SUS_CityTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SUS_CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_City", True))
        Me.SUS_CityTextBox.Location = New System.Drawing.Point(150, 39)
        Me.SUS_CityTextBox.MaxLength = 50
        Me.SUS_CityTextBox.Name = "SUS_CityTextBox"
        Me.SUS_CityTextBox.Size = New System.Drawing.Size(160, 20)
        Me.SUS_CityTextBox.TabIndex = 1
        '
        'SUS_StateTextBox
        '
        Me.SUS_StateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SUS_StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_State", True))
        Me.SUS_StateTextBox.Location = New System.Drawing.Point(316, 39)
        Me.SUS_StateTextBox.MaxLength = 2
        Me.SUS_StateTextBox.Name = "SUS_StateTextBox"
        Me.SUS_StateTextBox.Size = New System.Drawing.Size(34, 20)
        Me.SUS_StateTextBox.TabIndex = 2
        '
        'SUS_ZipTextBox
        '
        Me.SUS_ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Zip", True))
        Me.SUS_ZipTextBox.Location = New System.Drawing.Point(356, 39)
        Me.SUS_ZipTextBox.MaxLength = 10
        Me.SUS_ZipTextBox.Name = "SUS_ZipTextBox"
        Me.SUS_ZipTextBox.Size = New System.Drawing.Size(84, 20)
        Me.SUS_ZipTextBox.TabIndex = 3
        '
        'SUS_PhoneTextBox
        '
        Me.SUS_PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspectsBindingSource, "SUS_Phone", True))
        Me.SUS_PhoneTextBox.Location = New System.Drawing.Point(150, 66)
        Me.SUS_PhoneTextBox.MaxLength = 18
        Me.SUS_PhoneTextBox.Name = "SUS_PhoneTextBox"
        Me.SUS_PhoneTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SUS_PhoneTextBox.TabIndex = 4
        '
        'SuspectsDataGridView
        '
        Me.SuspectsDataGridView.AutoGenerateColumns = False
        Me.SuspectsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.SuspectsDataGridView.DataSource = Me.SuspectsBindingSource
        Me.SuspectsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuspectsDataGridView.Name = "SuspectsDataGridView"
        Me.SuspectsDataGridView.ReadOnly = True
        Me.SuspectsDataGridView.AllowUserToAddRows = False
        Me.SuspectsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SUS_Last"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Last"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SUS_First"
        Me.DataGridViewTextBoxColumn2.HeaderText = "First"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SUS_Middle"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Middle"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SUS_DOB"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DOB"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SUS_Type"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SUS_Arrested"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Arrested"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 55
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SUS_Charges"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Charges"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SUS_ID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "SUS_ID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "USE_ID"
        Me.DataGridViewTextBoxColumn9.HeaderText = "USE_ID"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'SuspectsBindingNavigator
        '
        Me.SuspectsBindingNavigator.AddNewItem = Nothing
        Me.SuspectsBindingNavigator.BindingSource = Me.SuspectsBindingSource
        Me.SuspectsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SuspectsBindingNavigator.DeleteItem = Nothing
        Me.SuspectsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.btnAddSuspect, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.SuspectsBindingNavigatorSaveItem, Me.BindingNavigatorSeparator1, Me.btnDelete})
        Me.SuspectsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SuspectsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SuspectsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SuspectsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SuspectsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SuspectsBindingNavigator.Name = "SuspectsBindingNavigator"
        Me.SuspectsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SuspectsBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.SuspectsBindingNavigator.TabIndex = 1
        Me.SuspectsBindingNavigator.Text = "BindingNavigator1"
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
        'btnAddSuspect
        '
        Me.btnAddSuspect.ForeColor = System.Drawing.Color.Blue
        Me.btnAddSuspect.Name = "btnAddSuspect"
        Me.btnAddSuspect.Text = "Add New Subject"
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
        'SuspectsBindingNavigatorSaveItem
        '
        Me.SuspectsBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.SuspectsBindingNavigatorSaveItem.Name = "SuspectsBindingNavigatorSaveItem"
        Me.SuspectsBindingNavigatorSaveItem.Text = "Save Data"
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
        'SuspectsTableAdapter
        '
        Me.SuspectsTableAdapter.ClearBeforeFill = True
        '
        'Suspects
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(640, 458)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.SuspectsBindingNavigator)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Suspects"
        Me.ShowIcon = False
        Me.Text = "Usage Subject Information"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SuspectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuspectsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuspectsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuspectsBindingNavigator.ResumeLayout(False)
        Me.SuspectsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNameInsert As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SuspectsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WELDEFENDataSet As WELDEFEN.WELDEFENDataSet
    Friend WithEvents SuspectsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.suspectsTableAdapter
    Friend WithEvents SUS_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USE_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_LastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_MiddleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_DOBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_SSNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_HGTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_WGTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SUS_ArrestedComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SUS_JailedAtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_DateOfOccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_ChargesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUS_PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuspectsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuspectsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAddSuspect As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuspectsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
