Partial Class listMaint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(listMaint))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.AidtypesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AidtypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.DistrictsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DistrictsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroundcondDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroundcondBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.SessiontypeDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SessiontypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TeamtypesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TeamtypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TrainingtypesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TrainingtypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.HidelocDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HidelocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TreatmenttypesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TreatmenttypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.AggressactsDataGridView = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AggressactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.UnittableDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnittableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.UsagefindtypesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsagefindtypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.UsagetypesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UsagetypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.WeatherDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeatherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ActivitycodesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ActivitycodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnNewExp = New System.Windows.Forms.Button
        Me.btnNewIncome = New System.Windows.Forms.Button
        Me.TblTypesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IncorExp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GoLink = New System.Windows.Forms.DataGridViewLinkColumn
        Me.TblTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.K9ExpenseDataSet = New WELDEFEN.K9ExpenseDataSet
        Me.TblSubTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CerttypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActivitycodesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.activitycodesTableAdapter
        Me.AggressactsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.aggressactsTableAdapter
        Me.AidtypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.aidtypesTableAdapter
        Me.CerttypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.certtypesTableAdapter
        Me.DistrictsTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.districtsTableAdapter
        Me.GroundcondTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.groundcondTableAdapter
        Me.HidelocTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.hidelocTableAdapter
        Me.SessiontypeTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.sessiontypeTableAdapter
        Me.TeamtypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.teamtypesTableAdapter
        Me.TrainingtypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.trainingtypesTableAdapter
        Me.TreatmenttypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.treatmenttypesTableAdapter
        Me.UnittableTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.UnittableTableAdapter
        Me.UsagefindtypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.usagefindtypesTableAdapter
        Me.UsagetypesTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.usagetypesTableAdapter
        Me.WeatherTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.weatherTableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TblTypesTableAdapter = New WELDEFEN.K9ExpenseDataSetTableAdapters.tblTypesTableAdapter
        Me.TblSubTypesTableAdapter = New WELDEFEN.K9ExpenseDataSetTableAdapters.tblSubTypesTableAdapter
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.AidtypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AidtypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DistrictsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistrictsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.GroundcondDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroundcondBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.SessiontypeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SessiontypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.TeamtypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeamtypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.TrainingtypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingtypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.HidelocDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HidelocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.TreatmenttypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreatmenttypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.AggressactsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AggressactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.UnittableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnittableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.UsagefindtypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsagefindtypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.UsagetypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsagetypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.WeatherDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeatherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.ActivitycodesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivitycodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.TblTypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSubTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CerttypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(14, 84)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(496, 275)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.AidtypesDataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 84)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(488, 187)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Training Aid Types"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AidtypesDataGridView
        '
        Me.AidtypesDataGridView.AutoGenerateColumns = False
        Me.AidtypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn7})
        Me.AidtypesDataGridView.DataSource = Me.AidtypesBindingSource
        Me.AidtypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AidtypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AidtypesDataGridView.Name = "AidtypesDataGridView"
        Me.AidtypesDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.AidtypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "aidtype"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Training Aid Type"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Aidtype_ID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Aidtype_ID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Aidtype_IsNew"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Aidtype_IsNew"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Aidtype_Stamp"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Aidtype_Stamp"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'AidtypesBindingSource
        '
        Me.AidtypesBindingSource.DataMember = "aidtypes"
        Me.AidtypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.DistrictsDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 84)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(488, 187)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Districts"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DistrictsDataGridView
        '
        Me.DistrictsDataGridView.AutoGenerateColumns = False
        Me.DistrictsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn14})
        Me.DistrictsDataGridView.DataSource = Me.DistrictsBindingSource
        Me.DistrictsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DistrictsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.DistrictsDataGridView.Name = "DistrictsDataGridView"
        Me.DistrictsDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.DistrictsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "districtID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "District"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "districtexpl"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Explanation"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Dist_IsNew"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Dist_IsNew"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Dist_Stamp"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Dist_Stamp"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DistrictsBindingSource
        '
        Me.DistrictsBindingSource.DataMember = "districts"
        Me.DistrictsBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.GroundcondDataGridView)
        Me.TabPage6.Location = New System.Drawing.Point(4, 84)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(488, 187)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Ground Conditions"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroundcondDataGridView
        '
        Me.GroundcondDataGridView.AutoGenerateColumns = False
        Me.GroundcondDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn17})
        Me.GroundcondDataGridView.DataSource = Me.GroundcondBindingSource
        Me.GroundcondDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroundcondDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.GroundcondDataGridView.Name = "GroundcondDataGridView"
        Me.GroundcondDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.GroundcondDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Ground_Condition"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Ground Condition"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Ground_ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Ground_ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "Ground_IsNew"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Ground_IsNew"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Ground_Stamp"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Ground_Stamp"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'GroundcondBindingSource
        '
        Me.GroundcondBindingSource.DataMember = "groundcond"
        Me.GroundcondBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.SessiontypeDataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 84)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(488, 187)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Training Types"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'SessiontypeDataGridView
        '
        Me.SessiontypeDataGridView.AutoGenerateColumns = False
        Me.SessiontypeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn21})
        Me.SessiontypeDataGridView.DataSource = Me.SessiontypeBindingSource
        Me.SessiontypeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SessiontypeDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SessiontypeDataGridView.Name = "SessiontypeDataGridView"
        Me.SessiontypeDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.SessiontypeDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "sessiontype"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Session Types"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "Session_IsNew"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Session_IsNew"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Session_Stamp"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Session_Stamp"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'SessiontypeBindingSource
        '
        Me.SessiontypeBindingSource.DataMember = "sessiontype"
        Me.SessiontypeBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.Add(Me.TeamtypesDataGridView)
        Me.TabPage9.Location = New System.Drawing.Point(4, 84)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(488, 187)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Team Types"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TeamtypesDataGridView
        '
        Me.TeamtypesDataGridView.AutoGenerateColumns = False
        Me.TeamtypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22})
        Me.TeamtypesDataGridView.DataSource = Me.TeamtypesBindingSource
        Me.TeamtypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TeamtypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TeamtypesDataGridView.Name = "TeamtypesDataGridView"
        Me.TeamtypesDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.TeamtypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Teamtype"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Team Type"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'TeamtypesBindingSource
        '
        Me.TeamtypesBindingSource.DataMember = "teamtypes"
        Me.TeamtypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Controls.Add(Me.TrainingtypesDataGridView)
        Me.TabPage10.Location = New System.Drawing.Point(4, 84)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(488, 187)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Training Activity Types"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TrainingtypesDataGridView
        '
        Me.TrainingtypesDataGridView.AutoGenerateColumns = False
        Me.TrainingtypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewTextBoxColumn26})
        Me.TrainingtypesDataGridView.DataSource = Me.TrainingtypesBindingSource
        Me.TrainingtypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrainingtypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TrainingtypesDataGridView.Name = "TrainingtypesDataGridView"
        Me.TrainingtypesDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.TrainingtypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TngTypes_Type"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Training Types"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "TngTypes_Expl"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Explanation"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "TngTypes_NarcBite"
        Me.DataGridViewTextBoxColumn25.HeaderText = "TngTypes_NarcBite"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "TngTypes_IsNew"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "TngTypes_IsNew"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "TngTypes_Stamp"
        Me.DataGridViewTextBoxColumn26.HeaderText = "TngTypes_Stamp"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'TrainingtypesBindingSource
        '
        Me.TrainingtypesBindingSource.DataMember = "trainingtypes"
        Me.TrainingtypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.HidelocDataGridView)
        Me.TabPage7.Location = New System.Drawing.Point(4, 84)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(488, 187)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Location Codes"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'HidelocDataGridView
        '
        Me.HidelocDataGridView.AutoGenerateColumns = False
        Me.HidelocDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewTextBoxColumn19})
        Me.HidelocDataGridView.DataSource = Me.HidelocBindingSource
        Me.HidelocDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HidelocDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.HidelocDataGridView.Name = "HidelocDataGridView"
        Me.HidelocDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.HidelocDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "hidelocsel"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Location Codes"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "HideLoc_IsNew"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "HideLoc_IsNew"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "HideLoc_Stamp"
        Me.DataGridViewTextBoxColumn19.HeaderText = "HideLoc_Stamp"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'HidelocBindingSource
        '
        Me.HidelocBindingSource.DataMember = "hideloc"
        Me.HidelocBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.Controls.Add(Me.TreatmenttypesDataGridView)
        Me.TabPage11.Location = New System.Drawing.Point(4, 84)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(488, 187)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Treatment Codes"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TreatmenttypesDataGridView
        '
        Me.TreatmenttypesDataGridView.AutoGenerateColumns = False
        Me.TreatmenttypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewTextBoxColumn29})
        Me.TreatmenttypesDataGridView.DataSource = Me.TreatmenttypesBindingSource
        Me.TreatmenttypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreatmenttypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TreatmenttypesDataGridView.Name = "TreatmenttypesDataGridView"
        Me.TreatmenttypesDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.TreatmenttypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "TreatTypes_Type"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Vet Treatment Codes"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "TreatTypes_Expl"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Explanation"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "TreatTypes_IsNew"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "TreatTypes_IsNew"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "TreatTypes_Stamp"
        Me.DataGridViewTextBoxColumn29.HeaderText = "TreatTypes_Stamp"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'TreatmenttypesBindingSource
        '
        Me.TreatmenttypesBindingSource.DataMember = "treatmenttypes"
        Me.TreatmenttypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.AggressactsDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 84)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(488, 187)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Proficiency Codes"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'AggressactsDataGridView
        '
        Me.AggressactsDataGridView.AutoGenerateColumns = False
        Me.AggressactsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn4})
        Me.AggressactsDataGridView.DataSource = Me.AggressactsBindingSource
        Me.AggressactsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AggressactsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.AggressactsDataGridView.Name = "AggressactsDataGridView"
        Me.AggressactsDataGridView.Size = New System.Drawing.Size(482, 181)
        Me.AggressactsDataGridView.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "aggressionaction"
        Me.Column1.HeaderText = "Proficiency/ Success Rate"
        Me.Column1.Name = "Column1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "AgActs_IsNew"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "AgActs_IsNew"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AgActs_Stamp"
        Me.DataGridViewTextBoxColumn4.HeaderText = "AgActs_Stamp"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'AggressactsBindingSource
        '
        Me.AggressactsBindingSource.DataMember = "aggressacts"
        Me.AggressactsBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Controls.Add(Me.UnittableDataGridView)
        Me.TabPage12.Location = New System.Drawing.Point(4, 84)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(488, 187)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Units"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'UnittableDataGridView
        '
        Me.UnittableDataGridView.AutoGenerateColumns = False
        Me.UnittableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewTextBoxColumn31})
        Me.UnittableDataGridView.DataSource = Me.UnittableBindingSource
        Me.UnittableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UnittableDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.UnittableDataGridView.Name = "UnittableDataGridView"
        Me.UnittableDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.UnittableDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "unittype"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Unit Codes"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "Unit_IsNew"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Unit_IsNew"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Unit_Stamp"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Unit_Stamp"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'UnittableBindingSource
        '
        Me.UnittableBindingSource.DataMember = "Unittable"
        Me.UnittableBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.Controls.Add(Me.UsagefindtypesDataGridView)
        Me.TabPage13.Location = New System.Drawing.Point(4, 84)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(488, 187)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "Usage Activity Items"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'UsagefindtypesDataGridView
        '
        Me.UsagefindtypesDataGridView.AutoGenerateColumns = False
        Me.UsagefindtypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewTextBoxColumn33})
        Me.UsagefindtypesDataGridView.DataSource = Me.UsagefindtypesBindingSource
        Me.UsagefindtypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UsagefindtypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.UsagefindtypesDataGridView.Name = "UsagefindtypesDataGridView"
        Me.UsagefindtypesDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.UsagefindtypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "findtype"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Usage Act Items"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "UseFindType_IsNew"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "UseFindType_IsNew"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "UseFindType_Stamp"
        Me.DataGridViewTextBoxColumn33.HeaderText = "UseFindType_Stamp"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'UsagefindtypesBindingSource
        '
        Me.UsagefindtypesBindingSource.DataMember = "usagefindtypes"
        Me.UsagefindtypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage14
        '
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Controls.Add(Me.UsagetypesDataGridView)
        Me.TabPage14.Location = New System.Drawing.Point(4, 84)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(488, 187)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "Usage Types"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'UsagetypesDataGridView
        '
        Me.UsagetypesDataGridView.AutoGenerateColumns = False
        Me.UsagetypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewTextBoxColumn36})
        Me.UsagetypesDataGridView.DataSource = Me.UsagetypesBindingSource
        Me.UsagetypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UsagetypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.UsagetypesDataGridView.Name = "UsagetypesDataGridView"
        Me.UsagetypesDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.UsagetypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "UseType_Type"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Usage Types"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "UseType_IsNew"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "UseType_IsNew"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "UseType_Stamp"
        Me.DataGridViewTextBoxColumn36.HeaderText = "UseType_Stamp"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'UsagetypesBindingSource
        '
        Me.UsagetypesBindingSource.DataMember = "usagetypes"
        Me.UsagetypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage15
        '
        Me.TabPage15.AutoScroll = True
        Me.TabPage15.Controls.Add(Me.WeatherDataGridView)
        Me.TabPage15.Location = New System.Drawing.Point(4, 84)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(488, 187)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "Weather Codes"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'WeatherDataGridView
        '
        Me.WeatherDataGridView.AutoGenerateColumns = False
        Me.WeatherDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn37, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewTextBoxColumn39})
        Me.WeatherDataGridView.DataSource = Me.WeatherBindingSource
        Me.WeatherDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WeatherDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.WeatherDataGridView.Name = "WeatherDataGridView"
        Me.WeatherDataGridView.Size = New System.Drawing.Size(488, 187)
        Me.WeatherDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "weathercond"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Weather Codes"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "weatherID"
        Me.DataGridViewTextBoxColumn37.HeaderText = "weatherID"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "Weather_IsNew"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "Weather_IsNew"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Weather_Stamp"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Weather_Stamp"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'WeatherBindingSource
        '
        Me.WeatherBindingSource.DataMember = "weather"
        Me.WeatherBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.ActivitycodesDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 84)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(488, 187)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Usage Activity Types"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ActivitycodesDataGridView
        '
        Me.ActivitycodesDataGridView.AutoGenerateColumns = False
        Me.ActivitycodesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.ActivitycodesDataGridView.DataSource = Me.ActivitycodesBindingSource
        Me.ActivitycodesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActivitycodesDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ActivitycodesDataGridView.Name = "ActivitycodesDataGridView"
        Me.ActivitycodesDataGridView.Size = New System.Drawing.Size(482, 181)
        Me.ActivitycodesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ACT_Type"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Usage Act Type"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "ACT_IsNew"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "ACT_IsNew"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ACT_Stamp"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ACT_Stamp"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'ActivitycodesBindingSource
        '
        Me.ActivitycodesBindingSource.DataMember = "activitycodes"
        Me.ActivitycodesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.btnNewExp)
        Me.TabPage4.Controls.Add(Me.btnNewIncome)
        Me.TabPage4.Controls.Add(Me.TblTypesDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 84)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(488, 187)
        Me.TabPage4.TabIndex = 15
        Me.TabPage4.Text = "Expense/ Income Categories"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(20, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 15)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Listing of Main Category Types"
        '
        'btnNewExp
        '
        Me.btnNewExp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewExp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewExp.ForeColor = System.Drawing.Color.Blue
        Me.btnNewExp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNewExp.Location = New System.Drawing.Point(320, 9)
        Me.btnNewExp.Name = "btnNewExp"
        Me.btnNewExp.Size = New System.Drawing.Size(156, 23)
        Me.btnNewExp.TabIndex = 11
        Me.btnNewExp.Text = "New Expense Category"
        Me.btnNewExp.UseVisualStyleBackColor = True
        '
        'btnNewIncome
        '
        Me.btnNewIncome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewIncome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewIncome.ForeColor = System.Drawing.Color.Blue
        Me.btnNewIncome.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNewIncome.Location = New System.Drawing.Point(320, 35)
        Me.btnNewIncome.Name = "btnNewIncome"
        Me.btnNewIncome.Size = New System.Drawing.Size(156, 23)
        Me.btnNewIncome.TabIndex = 10
        Me.btnNewIncome.Text = "New Income Category"
        Me.btnNewIncome.UseVisualStyleBackColor = True
        '
        'TblTypesDataGridView
        '
        Me.TblTypesDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblTypesDataGridView.AutoGenerateColumns = False
        Me.TblTypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn3, Me.IncorExp, Me.GoLink})
        Me.TblTypesDataGridView.DataSource = Me.TblTypesBindingSource
        Me.TblTypesDataGridView.Location = New System.Drawing.Point(18, 64)
        Me.TblTypesDataGridView.Name = "TblTypesDataGridView"
        Me.TblTypesDataGridView.Size = New System.Drawing.Size(458, 126)
        Me.TblTypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "TYPE_Type"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "TYPE_Expl"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Explanation"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TYPE_ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TYPE_ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'IncorExp
        '
        Me.IncorExp.DataPropertyName = "TYPE_IncOrExp"
        Me.IncorExp.HeaderText = "Income/Expense"
        Me.IncorExp.Name = "IncorExp"
        Me.IncorExp.Visible = False
        '
        'GoLink
        '
        Me.GoLink.DataPropertyName = "TYPE_ID"
        Me.GoLink.HeaderText = "Subcategories"
        Me.GoLink.Name = "GoLink"
        Me.GoLink.Text = "Subcategories"
        Me.GoLink.ToolTipText = "Subtypes"
        Me.GoLink.UseColumnTextForLinkValue = True
        '
        'TblTypesBindingSource
        '
        Me.TblTypesBindingSource.DataMember = "tblTypes"
        Me.TblTypesBindingSource.DataSource = Me.K9ExpenseDataSet
        '
        'K9ExpenseDataSet
        '
        Me.K9ExpenseDataSet.DataSetName = "K9ExpenseDataSet"
        Me.K9ExpenseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSubTypesBindingSource
        '
        Me.TblSubTypesBindingSource.DataMember = "tblSubTypes"
        Me.TblSubTypesBindingSource.DataSource = Me.K9ExpenseDataSet
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Image = My.Resources.Resources.Close1
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExit.Location = New System.Drawing.Point(363, 28)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(147, 27)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "Save and Close"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(11, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(344, 72)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 374)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(522, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "SUPERVISORY RIGHTS ENABLED"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CerttypesBindingSource
        '
        Me.CerttypesBindingSource.DataMember = "certtypes"
        Me.CerttypesBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'ActivitycodesTableAdapter
        '
        Me.ActivitycodesTableAdapter.ClearBeforeFill = True
        '
        'AggressactsTableAdapter
        '
        Me.AggressactsTableAdapter.ClearBeforeFill = True
        '
        'AidtypesTableAdapter
        '
        Me.AidtypesTableAdapter.ClearBeforeFill = True
        '
        'CerttypesTableAdapter
        '
        Me.CerttypesTableAdapter.ClearBeforeFill = True
        '
        'DistrictsTableAdapter
        '
        Me.DistrictsTableAdapter.ClearBeforeFill = True
        '
        'GroundcondTableAdapter
        '
        Me.GroundcondTableAdapter.ClearBeforeFill = True
        '
        'HidelocTableAdapter
        '
        Me.HidelocTableAdapter.ClearBeforeFill = True
        '
        'SessiontypeTableAdapter
        '
        Me.SessiontypeTableAdapter.ClearBeforeFill = True
        '
        'TeamtypesTableAdapter
        '
        Me.TeamtypesTableAdapter.ClearBeforeFill = True
        '
        'TrainingtypesTableAdapter
        '
        Me.TrainingtypesTableAdapter.ClearBeforeFill = True
        '
        'TreatmenttypesTableAdapter
        '
        Me.TreatmenttypesTableAdapter.ClearBeforeFill = True
        '
        'UnittableTableAdapter
        '
        Me.UnittableTableAdapter.ClearBeforeFill = True
        '
        'UsagefindtypesTableAdapter
        '
        Me.UsagefindtypesTableAdapter.ClearBeforeFill = True
        '
        'UsagetypesTableAdapter
        '
        Me.UsagetypesTableAdapter.ClearBeforeFill = True
        '
        'WeatherTableAdapter
        '
        Me.WeatherTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TblTypesTableAdapter
        '
        Me.TblTypesTableAdapter.ClearBeforeFill = True
        '
        'TblSubTypesTableAdapter
        '
        Me.TblSubTypesTableAdapter.ClearBeforeFill = True
        '
        'listMaint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(522, 397)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "listMaint"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selection List Maintenance"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.AidtypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AidtypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DistrictsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistrictsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.GroundcondDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroundcondBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.SessiontypeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SessiontypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.TeamtypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeamtypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        CType(Me.TrainingtypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingtypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.HidelocDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HidelocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        CType(Me.TreatmenttypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreatmenttypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.AggressactsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AggressactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        CType(Me.UnittableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnittableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        CType(Me.UsagefindtypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsagefindtypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        CType(Me.UsagetypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsagetypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        CType(Me.WeatherDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeatherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ActivitycodesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivitycodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.TblTypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSubTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CerttypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
