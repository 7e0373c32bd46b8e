<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisualSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VisualSettings))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ZIPCODESDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZIPCODESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZipbaseDataSet = New WELDEFEN.zipbaseDataSet
        Me.btnRestColors = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnTextColor = New System.Windows.Forms.Button
        Me.btnCellColor = New System.Windows.Forms.Button
        Me.btnFont = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnAltFont = New System.Windows.Forms.Button
        Me.btnAltTextColor = New System.Windows.Forms.Button
        Me.btnAltCellColor = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnSelectedTextColor = New System.Windows.Forms.Button
        Me.btnSelectedCellColor = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.btnInfoPanelColor = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnTxtInfoBarFont = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btnTxtInfoBarColor = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ZIPCODESTableAdapter = New WELDEFEN.zipbaseDataSetTableAdapters.ZIPCODESTableAdapter
        CType(Me.ZIPCODESDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZIPCODESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZipbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ZIPCODESDataGridView
        '
        Me.ZIPCODESDataGridView.AutoGenerateColumns = False
        Me.ZIPCODESDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.ZIPCODESDataGridView.DataSource = Me.ZIPCODESBindingSource
        Me.ZIPCODESDataGridView.Location = New System.Drawing.Point(327, 36)
        Me.ZIPCODESDataGridView.Name = "ZIPCODESDataGridView"
        Me.ZIPCODESDataGridView.ReadOnly = True
        Me.ZIPCODESDataGridView.RowTemplate.Height = 24
        Me.ZIPCODESDataGridView.Size = New System.Drawing.Size(321, 131)
        Me.ZIPCODESDataGridView.TabIndex = 29
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ZIP"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ZIP"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CITY"
        Me.DataGridViewTextBoxColumn2.HeaderText = "CITY"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "STATE"
        Me.DataGridViewTextBoxColumn3.HeaderText = "STATE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "COUNTY"
        Me.DataGridViewTextBoxColumn4.HeaderText = "COUNTY"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'ZIPCODESBindingSource
        '
        Me.ZIPCODESBindingSource.DataMember = "ZIPCODES"
        Me.ZIPCODESBindingSource.DataSource = Me.ZipbaseDataSet
        '
        'ZipbaseDataSet
        '
        Me.ZipbaseDataSet.DataSetName = "zipbaseDataSet"
        Me.ZipbaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnRestColors
        '
        Me.btnRestColors.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestColors.ForeColor = System.Drawing.Color.Blue
        Me.btnRestColors.Location = New System.Drawing.Point(24, 328)
        Me.btnRestColors.Name = "btnRestColors"
        Me.btnRestColors.Size = New System.Drawing.Size(266, 32)
        Me.btnRestColors.TabIndex = 30
        Me.btnRestColors.Text = "Restore Default Settings"
        Me.btnRestColors.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(324, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(281, 15)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Current Color and Font settings appear as shown."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnTextColor)
        Me.GroupBox1.Controls.Add(Me.btnCellColor)
        Me.GroupBox1.Controls.Add(Me.btnFont)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(291, 107)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cell Settings"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(64, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 14)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Text Color"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(68, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 14)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Cell Color"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(92, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 14)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Font"
        '
        'btnTextColor
        '
        Me.btnTextColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTextColor.ForeColor = System.Drawing.Color.Blue
        Me.btnTextColor.Location = New System.Drawing.Point(148, 45)
        Me.btnTextColor.Name = "btnTextColor"
        Me.btnTextColor.Size = New System.Drawing.Size(67, 23)
        Me.btnTextColor.TabIndex = 24
        Me.btnTextColor.Text = "Edit..."
        Me.btnTextColor.UseVisualStyleBackColor = True
        '
        'btnCellColor
        '
        Me.btnCellColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCellColor.ForeColor = System.Drawing.Color.Blue
        Me.btnCellColor.Location = New System.Drawing.Point(148, 16)
        Me.btnCellColor.Name = "btnCellColor"
        Me.btnCellColor.Size = New System.Drawing.Size(67, 23)
        Me.btnCellColor.TabIndex = 23
        Me.btnCellColor.Text = "Edit..."
        Me.btnCellColor.UseVisualStyleBackColor = True
        '
        'btnFont
        '
        Me.btnFont.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFont.ForeColor = System.Drawing.Color.Blue
        Me.btnFont.Image = My.Resources.Resources.FontHS
        Me.btnFont.Location = New System.Drawing.Point(148, 74)
        Me.btnFont.Name = "btnFont"
        Me.btnFont.Size = New System.Drawing.Size(67, 23)
        Me.btnFont.TabIndex = 22
        Me.btnFont.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = My.MySettings.Default.GridDefaultBackColor
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "GridDefaultBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel2.Location = New System.Drawing.Point(221, 21)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(46, 18)
        Me.Panel2.TabIndex = 20
        '
        'Panel5
        '
        Me.Panel5.BackColor = My.MySettings.Default.GridDefaultForecolor
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "GridDefaultForecolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel5.Location = New System.Drawing.Point(221, 50)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(46, 18)
        Me.Panel5.TabIndex = 21
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.btnAltFont)
        Me.GroupBox2.Controls.Add(Me.btnAltTextColor)
        Me.GroupBox2.Controls.Add(Me.btnAltCellColor)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(291, 107)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Alternating Row Cell Settings"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(47, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 14)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Alt. Row Font"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(19, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 14)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Alt. Row Text Color"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 14)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Alt. Row Cell Color"
        '
        'btnAltFont
        '
        Me.btnAltFont.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAltFont.ForeColor = System.Drawing.Color.Blue
        Me.btnAltFont.Image = My.Resources.Resources.FontHS
        Me.btnAltFont.Location = New System.Drawing.Point(148, 77)
        Me.btnAltFont.Name = "btnAltFont"
        Me.btnAltFont.Size = New System.Drawing.Size(67, 23)
        Me.btnAltFont.TabIndex = 25
        Me.btnAltFont.UseVisualStyleBackColor = True
        '
        'btnAltTextColor
        '
        Me.btnAltTextColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAltTextColor.ForeColor = System.Drawing.Color.Blue
        Me.btnAltTextColor.Location = New System.Drawing.Point(148, 48)
        Me.btnAltTextColor.Name = "btnAltTextColor"
        Me.btnAltTextColor.Size = New System.Drawing.Size(67, 23)
        Me.btnAltTextColor.TabIndex = 24
        Me.btnAltTextColor.Text = "Edit..."
        Me.btnAltTextColor.UseVisualStyleBackColor = True
        '
        'btnAltCellColor
        '
        Me.btnAltCellColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAltCellColor.ForeColor = System.Drawing.Color.Blue
        Me.btnAltCellColor.Location = New System.Drawing.Point(148, 19)
        Me.btnAltCellColor.Name = "btnAltCellColor"
        Me.btnAltCellColor.Size = New System.Drawing.Size(67, 23)
        Me.btnAltCellColor.TabIndex = 23
        Me.btnAltCellColor.Text = "Edit..."
        Me.btnAltCellColor.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = My.MySettings.Default.GridAltForeColor
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "GridAltForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel3.ForeColor = System.Drawing.Color.DarkGray
        Me.Panel3.Location = New System.Drawing.Point(221, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(46, 18)
        Me.Panel3.TabIndex = 21
        '
        'Panel4
        '
        Me.Panel4.BackColor = My.MySettings.Default.GridAltBackColor
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "GridAltBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel4.Location = New System.Drawing.Point(221, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(46, 18)
        Me.Panel4.TabIndex = 22
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel6)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.btnSelectedTextColor)
        Me.GroupBox3.Controls.Add(Me.btnSelectedCellColor)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(12, 238)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(291, 84)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Selected Row Cell Settings"
        '
        'Panel6
        '
        Me.Panel6.BackColor = My.MySettings.Default.GridSelectedForeColor
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "GridSelectedForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel6.ForeColor = System.Drawing.Color.White
        Me.Panel6.Location = New System.Drawing.Point(225, 53)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(46, 19)
        Me.Panel6.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.BackColor = My.MySettings.Default.GridSelectedBackColor
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "GridSelectedBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel1.Location = New System.Drawing.Point(225, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(46, 18)
        Me.Panel1.TabIndex = 19
        '
        'btnSelectedTextColor
        '
        Me.btnSelectedTextColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectedTextColor.ForeColor = System.Drawing.Color.Blue
        Me.btnSelectedTextColor.Location = New System.Drawing.Point(152, 49)
        Me.btnSelectedTextColor.Name = "btnSelectedTextColor"
        Me.btnSelectedTextColor.Size = New System.Drawing.Size(63, 23)
        Me.btnSelectedTextColor.TabIndex = 24
        Me.btnSelectedTextColor.Text = "Edit..."
        Me.btnSelectedTextColor.UseVisualStyleBackColor = True
        '
        'btnSelectedCellColor
        '
        Me.btnSelectedCellColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectedCellColor.ForeColor = System.Drawing.Color.Blue
        Me.btnSelectedCellColor.Location = New System.Drawing.Point(152, 21)
        Me.btnSelectedCellColor.Name = "btnSelectedCellColor"
        Me.btnSelectedCellColor.Size = New System.Drawing.Size(63, 23)
        Me.btnSelectedCellColor.TabIndex = 23
        Me.btnSelectedCellColor.Text = "Edit..."
        Me.btnSelectedCellColor.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(17, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 14)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Sel. Row Text Color"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(21, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 14)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Sel. Row Cell Color"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(324, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(324, 49)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Use the tools here to change the appearance of the information grids throughout t" & _
            "his software. The 'Restore Default Settings' button restores these settings to th" & _
            "eir default values."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel9)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Panel7)
        Me.GroupBox4.Controls.Add(Me.btnInfoPanelColor)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.btnTxtInfoBarFont)
        Me.GroupBox4.Controls.Add(Me.Panel8)
        Me.GroupBox4.Controls.Add(Me.btnTxtInfoBarColor)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(327, 222)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(321, 138)
        Me.GroupBox4.TabIndex = 36
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "InfoBar and Main Menu Panels"
        '
        'Panel9
        '
        Me.Panel9.BackColor = My.MySettings.Default.linksColor
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel9.Location = New System.Drawing.Point(256, 111)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(46, 18)
        Me.Panel9.TabIndex = 30
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(185, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 23)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Edit..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(49, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 14)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "InfoBar Links Color"
        '
        'Panel7
        '
        Me.Panel7.BackColor = My.MySettings.Default.InfoBarPanelColor
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "InfoBarPanelColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel7.Location = New System.Drawing.Point(256, 78)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(46, 18)
        Me.Panel7.TabIndex = 29
        '
        'btnInfoPanelColor
        '
        Me.btnInfoPanelColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfoPanelColor.ForeColor = System.Drawing.Color.Blue
        Me.btnInfoPanelColor.Location = New System.Drawing.Point(185, 78)
        Me.btnInfoPanelColor.Name = "btnInfoPanelColor"
        Me.btnInfoPanelColor.Size = New System.Drawing.Size(63, 23)
        Me.btnInfoPanelColor.TabIndex = 28
        Me.btnInfoPanelColor.Text = "Edit..."
        Me.btnInfoPanelColor.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(45, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 14)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "InfoBar Panel Color"
        '
        'btnTxtInfoBarFont
        '
        Me.btnTxtInfoBarFont.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTxtInfoBarFont.ForeColor = System.Drawing.Color.Blue
        Me.btnTxtInfoBarFont.Image = My.Resources.Resources.FontHS
        Me.btnTxtInfoBarFont.Location = New System.Drawing.Point(185, 50)
        Me.btnTxtInfoBarFont.Name = "btnTxtInfoBarFont"
        Me.btnTxtInfoBarFont.Size = New System.Drawing.Size(63, 23)
        Me.btnTxtInfoBarFont.TabIndex = 26
        Me.btnTxtInfoBarFont.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = My.MySettings.Default.txtInfoBarColor
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "txtInfoBarColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel8.Location = New System.Drawing.Point(256, 25)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(46, 18)
        Me.Panel8.TabIndex = 19
        '
        'btnTxtInfoBarColor
        '
        Me.btnTxtInfoBarColor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTxtInfoBarColor.ForeColor = System.Drawing.Color.Blue
        Me.btnTxtInfoBarColor.Location = New System.Drawing.Point(185, 21)
        Me.btnTxtInfoBarColor.Name = "btnTxtInfoBarColor"
        Me.btnTxtInfoBarColor.Size = New System.Drawing.Size(63, 23)
        Me.btnTxtInfoBarColor.TabIndex = 23
        Me.btnTxtInfoBarColor.Text = "Edit..."
        Me.btnTxtInfoBarColor.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(27, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 14)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "InfoBar Text Area Font"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(23, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 14)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "InfoBar Text Area Color"
        '
        'ZIPCODESTableAdapter
        '
        Me.ZIPCODESTableAdapter.ClearBeforeFill = True
        '
        'VisualSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(669, 366)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnRestColors)
        Me.Controls.Add(Me.ZIPCODESDataGridView)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(20, 20)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VisualSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visual Settings Options"
        CType(Me.ZIPCODESDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZIPCODESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZipbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ZipbaseDataSet As WELDEFEN.zipbaseDataSet
    Friend WithEvents ZIPCODESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZIPCODESTableAdapter As WELDEFEN.zipbaseDataSetTableAdapters.ZIPCODESTableAdapter
    Friend WithEvents ZIPCODESDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnRestColors As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTextColor As System.Windows.Forms.Button
    Friend WithEvents btnCellColor As System.Windows.Forms.Button
    Friend WithEvents btnFont As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnAltFont As System.Windows.Forms.Button
    Friend WithEvents btnAltTextColor As System.Windows.Forms.Button
    Friend WithEvents btnAltCellColor As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSelectedTextColor As System.Windows.Forms.Button
    Friend WithEvents btnSelectedCellColor As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnTxtInfoBarColor As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnTxtInfoBarFont As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btnInfoPanelColor As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
