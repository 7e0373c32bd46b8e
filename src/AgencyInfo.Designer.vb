Partial Class AgencyInfo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AGY_AgencyNameLabel As System.Windows.Forms.Label
        Dim AGY_Address1Label As System.Windows.Forms.Label
        Dim AGY_PhoneLabel As System.Windows.Forms.Label
        Dim AGY_FAXLabel As System.Windows.Forms.Label
        Dim AGY_EmailLabel As System.Windows.Forms.Label
        Dim AGY_AdministratorLabel As System.Windows.Forms.Label
        Dim AGY_REG2Label As System.Windows.Forms.Label
        Dim AGY_RegisteredLabel As System.Windows.Forms.Label
        Dim AGY_UsesLabel As System.Windows.Forms.Label
        Dim AGY_TempRegDateLabel As System.Windows.Forms.Label
        Dim AGY_Pref1Label As System.Windows.Forms.Label
        Dim AGY_Pref2Label As System.Windows.Forms.Label
        Dim AGY_Pref4Label As System.Windows.Forms.Label
        Dim AGY_URLLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AgencyInfo))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AGY_URLTextBox1 = New System.Windows.Forms.TextBox
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.Label12 = New System.Windows.Forms.Label
        Me.AGY_Address1TextBox = New System.Windows.Forms.TextBox
        Me.AGY_AgencyNameTextBox = New System.Windows.Forms.TextBox
        Me.AGY_AdministratorTextBox = New System.Windows.Forms.TextBox
        Me.AGY_EmailTextBox = New System.Windows.Forms.TextBox
        Me.AGY_PhoneTextBox = New System.Windows.Forms.TextBox
        Me.AGY_URLTextBox = New System.Windows.Forms.TextBox
        Me.AGY_FAXTextBox = New System.Windows.Forms.TextBox
        Me.AGY_IDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.SubscrDate = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.AgyNameBox = New System.Windows.Forms.TextBox
        Me.btnClearReg = New System.Windows.Forms.Button
        Me.btnSubmitCode = New System.Windows.Forms.Button
        Me.AGY_REG1TextBox = New System.Windows.Forms.TextBox
        Me.AGY_UsesTextBox = New System.Windows.Forms.TextBox
        Me.AGY_RegisteredTextBox = New System.Windows.Forms.TextBox
        Me.AGY_FinalREGTextBox = New System.Windows.Forms.TextBox
        Me.AGY_REG2TextBox = New System.Windows.Forms.TextBox
        Me.AGY_REG3TextBox = New System.Windows.Forms.TextBox
        Me.AGY_REG4TextBox = New System.Windows.Forms.TextBox
        Me.AGY_REG5TextBox = New System.Windows.Forms.TextBox
        Me.AGY_TempRegDateTextBox = New System.Windows.Forms.TextBox
        Me.AGY_CurrentDateTextBox = New System.Windows.Forms.TextBox
        Me.AGY_AgencyNameTextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnCompactK9 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnResetPath = New System.Windows.Forms.Button
        Me.DbPath = New System.Windows.Forms.TextBox
        Me.btnSetk9path = New System.Windows.Forms.Button
        Me.txtDBPath = New System.Windows.Forms.TextBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnResetZipPath = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.btnCompactNameBase = New System.Windows.Forms.Button
        Me.btnSetNbPathDefault = New System.Windows.Forms.Button
        Me.txtNbPath = New System.Windows.Forms.TextBox
        Me.btnSetNbPath = New System.Windows.Forms.Button
        Me.txtNbConnStr = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.btnResetLogPath = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnSetLogPath = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.btnRootDir = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.btnResetDefault = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnRestoreDBs = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnResetBackup = New System.Windows.Forms.Button
        Me.btnFolderSelect = New System.Windows.Forms.Button
        Me.AGY_BAKPathNameTextBox = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnPicBrowse = New System.Windows.Forms.Button
        Me.txtPicPath = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.AGY_Pref3ComboBox = New System.Windows.Forms.ComboBox
        Me.AGY_Pref1ComboBox = New System.Windows.Forms.ComboBox
        Me.AGY_Pref2ComboBox = New System.Windows.Forms.ComboBox
        Me.ShowInfoBarCheck = New System.Windows.Forms.CheckBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnCompactExpense = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.btnDefaultExpensePath = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.btnExpenseBrowse = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.btnNewKpDb = New System.Windows.Forms.Button
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.btnSetExtK9Path = New System.Windows.Forms.Button
        Me.txtExtK9DB = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.txtExtNBDB = New System.Windows.Forms.TextBox
        Me.btnSetExtNBPath = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.txtExtExpenseDB = New System.Windows.Forms.TextBox
        Me.btnSetExtExpDBPath = New System.Windows.Forms.Button
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.txtExtLogDB = New System.Windows.Forms.TextBox
        Me.btnSetExtLogPath = New System.Windows.Forms.Button
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.btnSaveOracleSettings = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.btnExitAgyInfo = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
        AGY_AgencyNameLabel = New System.Windows.Forms.Label
        AGY_Address1Label = New System.Windows.Forms.Label
        AGY_PhoneLabel = New System.Windows.Forms.Label
        AGY_FAXLabel = New System.Windows.Forms.Label
        AGY_EmailLabel = New System.Windows.Forms.Label
        AGY_AdministratorLabel = New System.Windows.Forms.Label
        AGY_REG2Label = New System.Windows.Forms.Label
        AGY_RegisteredLabel = New System.Windows.Forms.Label
        AGY_UsesLabel = New System.Windows.Forms.Label
        AGY_TempRegDateLabel = New System.Windows.Forms.Label
        AGY_Pref1Label = New System.Windows.Forms.Label
        AGY_Pref2Label = New System.Windows.Forms.Label
        AGY_Pref4Label = New System.Windows.Forms.Label
        AGY_URLLabel = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.SuspendLayout()
        '
        'AGY_AgencyNameLabel
        '
        AGY_AgencyNameLabel.AutoSize = True
        AGY_AgencyNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_AgencyNameLabel.ForeColor = System.Drawing.Color.Black
        AGY_AgencyNameLabel.Location = New System.Drawing.Point(11, 40)
        AGY_AgencyNameLabel.Name = "AGY_AgencyNameLabel"
        AGY_AgencyNameLabel.Size = New System.Drawing.Size(75, 14)
        AGY_AgencyNameLabel.TabIndex = 2
        AGY_AgencyNameLabel.Text = "Agency Name"
        '
        'AGY_Address1Label
        '
        AGY_Address1Label.AutoSize = True
        AGY_Address1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_Address1Label.ForeColor = System.Drawing.Color.Black
        AGY_Address1Label.Location = New System.Drawing.Point(37, 66)
        AGY_Address1Label.Name = "AGY_Address1Label"
        AGY_Address1Label.Size = New System.Drawing.Size(49, 14)
        AGY_Address1Label.TabIndex = 4
        AGY_Address1Label.Text = "Address"
        '
        'AGY_PhoneLabel
        '
        AGY_PhoneLabel.AutoSize = True
        AGY_PhoneLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_PhoneLabel.ForeColor = System.Drawing.Color.Black
        AGY_PhoneLabel.Location = New System.Drawing.Point(44, 139)
        AGY_PhoneLabel.Name = "AGY_PhoneLabel"
        AGY_PhoneLabel.Size = New System.Drawing.Size(37, 14)
        AGY_PhoneLabel.TabIndex = 6
        AGY_PhoneLabel.Text = "Phone"
        '
        'AGY_FAXLabel
        '
        AGY_FAXLabel.AutoSize = True
        AGY_FAXLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_FAXLabel.ForeColor = System.Drawing.Color.Black
        AGY_FAXLabel.Location = New System.Drawing.Point(268, 139)
        AGY_FAXLabel.Name = "AGY_FAXLabel"
        AGY_FAXLabel.Size = New System.Drawing.Size(25, 14)
        AGY_FAXLabel.TabIndex = 8
        AGY_FAXLabel.Text = "Fax"
        '
        'AGY_EmailLabel
        '
        AGY_EmailLabel.AutoSize = True
        AGY_EmailLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_EmailLabel.ForeColor = System.Drawing.Color.Black
        AGY_EmailLabel.Location = New System.Drawing.Point(8, 167)
        AGY_EmailLabel.Name = "AGY_EmailLabel"
        AGY_EmailLabel.Size = New System.Drawing.Size(76, 14)
        AGY_EmailLabel.TabIndex = 12
        AGY_EmailLabel.Text = "Agency E-mail"
        '
        'AGY_AdministratorLabel
        '
        AGY_AdministratorLabel.AutoSize = True
        AGY_AdministratorLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_AdministratorLabel.ForeColor = System.Drawing.Color.Black
        AGY_AdministratorLabel.Location = New System.Drawing.Point(15, 193)
        AGY_AdministratorLabel.Name = "AGY_AdministratorLabel"
        AGY_AdministratorLabel.Size = New System.Drawing.Size(71, 14)
        AGY_AdministratorLabel.TabIndex = 14
        AGY_AdministratorLabel.Text = "Administrator"
        '
        'AGY_REG2Label
        '
        AGY_REG2Label.AutoSize = True
        AGY_REG2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_REG2Label.ForeColor = System.Drawing.Color.Black
        AGY_REG2Label.Location = New System.Drawing.Point(16, 18)
        AGY_REG2Label.Name = "AGY_REG2Label"
        AGY_REG2Label.Size = New System.Drawing.Size(152, 14)
        AGY_REG2Label.TabIndex = 2
        AGY_REG2Label.Text = "Enter your Agency name here"
        '
        'AGY_RegisteredLabel
        '
        AGY_RegisteredLabel.AutoSize = True
        AGY_RegisteredLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_RegisteredLabel.ForeColor = System.Drawing.Color.Black
        AGY_RegisteredLabel.Location = New System.Drawing.Point(261, 150)
        AGY_RegisteredLabel.Name = "AGY_RegisteredLabel"
        AGY_RegisteredLabel.Size = New System.Drawing.Size(59, 14)
        AGY_RegisteredLabel.TabIndex = 12
        AGY_RegisteredLabel.Text = "Registered"
        '
        'AGY_UsesLabel
        '
        AGY_UsesLabel.AutoSize = True
        AGY_UsesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_UsesLabel.ForeColor = System.Drawing.Color.Black
        AGY_UsesLabel.Location = New System.Drawing.Point(266, 123)
        AGY_UsesLabel.Name = "AGY_UsesLabel"
        AGY_UsesLabel.Size = New System.Drawing.Size(54, 14)
        AGY_UsesLabel.TabIndex = 14
        AGY_UsesLabel.Text = "# of Uses"
        '
        'AGY_TempRegDateLabel
        '
        AGY_TempRegDateLabel.AutoSize = True
        AGY_TempRegDateLabel.Location = New System.Drawing.Point(138, 71)
        AGY_TempRegDateLabel.Name = "AGY_TempRegDateLabel"
        AGY_TempRegDateLabel.Size = New System.Drawing.Size(0, 14)
        AGY_TempRegDateLabel.TabIndex = 16
        '
        'AGY_Pref1Label
        '
        AGY_Pref1Label.AutoSize = True
        AGY_Pref1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_Pref1Label.ForeColor = System.Drawing.Color.Black
        AGY_Pref1Label.Location = New System.Drawing.Point(3, 55)
        AGY_Pref1Label.Name = "AGY_Pref1Label"
        AGY_Pref1Label.Size = New System.Drawing.Size(321, 14)
        AGY_Pref1Label.TabIndex = 23
        AGY_Pref1Label.Text = "Resrict access to the Training Aids Manager to Supervisors only."
        '
        'AGY_Pref2Label
        '
        AGY_Pref2Label.AutoSize = True
        AGY_Pref2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_Pref2Label.ForeColor = System.Drawing.Color.Black
        AGY_Pref2Label.Location = New System.Drawing.Point(13, 84)
        AGY_Pref2Label.Name = "AGY_Pref2Label"
        AGY_Pref2Label.Size = New System.Drawing.Size(311, 14)
        AGY_Pref2Label.TabIndex = 24
        AGY_Pref2Label.Text = "Resrict access to the K-9 Information form to Supervisors only."
        '
        'AGY_Pref4Label
        '
        AGY_Pref4Label.AutoSize = True
        AGY_Pref4Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_Pref4Label.ForeColor = System.Drawing.Color.Black
        AGY_Pref4Label.Location = New System.Drawing.Point(6, 26)
        AGY_Pref4Label.Name = "AGY_Pref4Label"
        AGY_Pref4Label.Size = New System.Drawing.Size(318, 14)
        AGY_Pref4Label.TabIndex = 26
        AGY_Pref4Label.Text = "Resrict access to the Agency Settings form to Supervisors only."
        '
        'AGY_URLLabel
        '
        AGY_URLLabel.AutoSize = True
        AGY_URLLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AGY_URLLabel.ForeColor = System.Drawing.Color.Black
        AGY_URLLabel.Location = New System.Drawing.Point(160, 217)
        AGY_URLLabel.Name = "AGY_URLLabel"
        AGY_URLLabel.Size = New System.Drawing.Size(133, 14)
        AGY_URLLabel.TabIndex = 16
        AGY_URLLabel.Text = "Current Database Version"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(453, 396)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 80)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(445, 312)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.SteelBlue
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(439, 19)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "** YOUR AGENCY'S INFORMATION **"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(AGY_URLLabel)
        Me.GroupBox1.Controls.Add(Me.AGY_URLTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.AGY_Address1TextBox)
        Me.GroupBox1.Controls.Add(AGY_AdministratorLabel)
        Me.GroupBox1.Controls.Add(Me.AGY_AgencyNameTextBox)
        Me.GroupBox1.Controls.Add(Me.AGY_AdministratorTextBox)
        Me.GroupBox1.Controls.Add(AGY_AgencyNameLabel)
        Me.GroupBox1.Controls.Add(AGY_EmailLabel)
        Me.GroupBox1.Controls.Add(AGY_Address1Label)
        Me.GroupBox1.Controls.Add(Me.AGY_EmailTextBox)
        Me.GroupBox1.Controls.Add(Me.AGY_PhoneTextBox)
        Me.GroupBox1.Controls.Add(AGY_PhoneLabel)
        Me.GroupBox1.Controls.Add(Me.AGY_URLTextBox)
        Me.GroupBox1.Controls.Add(Me.AGY_FAXTextBox)
        Me.GroupBox1.Controls.Add(AGY_FAXLabel)
        Me.GroupBox1.Controls.Add(Me.AGY_IDTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(17, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(413, 243)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Enter Agency specifics here."
        '
        'AGY_URLTextBox1
        '
        Me.AGY_URLTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_URL", True))
        Me.AGY_URLTextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_URLTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.AGY_URLTextBox1.Location = New System.Drawing.Point(298, 213)
        Me.AGY_URLTextBox1.Name = "AGY_URLTextBox1"
        Me.AGY_URLTextBox1.ReadOnly = True
        Me.AGY_URLTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AGY_URLTextBox1.TabIndex = 17
        '
        'AgencyInfoBindingSource
        '
        Me.AgencyInfoBindingSource.DataMember = "AgencyInfo"
        Me.AgencyInfoBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(95, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(303, 12)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Note: Agency name can only be changed by registering CYDERIA 2006."
        '
        'AGY_Address1TextBox
        '
        Me.AGY_Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Address1", True))
        Me.AGY_Address1TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_Address1TextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_Address1TextBox.Location = New System.Drawing.Point(88, 63)
        Me.AGY_Address1TextBox.Multiline = True
        Me.AGY_Address1TextBox.Name = "AGY_Address1TextBox"
        Me.AGY_Address1TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AGY_Address1TextBox.Size = New System.Drawing.Size(310, 67)
        Me.AGY_Address1TextBox.TabIndex = 5
        '
        'AGY_AgencyNameTextBox
        '
        Me.AGY_AgencyNameTextBox.BackColor = System.Drawing.Color.White
        Me.AGY_AgencyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_AgencyName", True))
        Me.AGY_AgencyNameTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_AgencyNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_AgencyNameTextBox.Location = New System.Drawing.Point(88, 37)
        Me.AGY_AgencyNameTextBox.Name = "AGY_AgencyNameTextBox"
        Me.AGY_AgencyNameTextBox.ReadOnly = True
        Me.AGY_AgencyNameTextBox.Size = New System.Drawing.Size(310, 20)
        Me.AGY_AgencyNameTextBox.TabIndex = 3
        '
        'AGY_AdministratorTextBox
        '
        Me.AGY_AdministratorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Administrator", True))
        Me.AGY_AdministratorTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_AdministratorTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_AdministratorTextBox.Location = New System.Drawing.Point(88, 187)
        Me.AGY_AdministratorTextBox.Name = "AGY_AdministratorTextBox"
        Me.AGY_AdministratorTextBox.Size = New System.Drawing.Size(310, 20)
        Me.AGY_AdministratorTextBox.TabIndex = 15
        '
        'AGY_EmailTextBox
        '
        Me.AGY_EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Email", True))
        Me.AGY_EmailTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_EmailTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_EmailTextBox.Location = New System.Drawing.Point(88, 162)
        Me.AGY_EmailTextBox.Name = "AGY_EmailTextBox"
        Me.AGY_EmailTextBox.Size = New System.Drawing.Size(310, 20)
        Me.AGY_EmailTextBox.TabIndex = 13
        '
        'AGY_PhoneTextBox
        '
        Me.AGY_PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Phone", True))
        Me.AGY_PhoneTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_PhoneTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_PhoneTextBox.Location = New System.Drawing.Point(88, 136)
        Me.AGY_PhoneTextBox.Name = "AGY_PhoneTextBox"
        Me.AGY_PhoneTextBox.Size = New System.Drawing.Size(150, 20)
        Me.AGY_PhoneTextBox.TabIndex = 7
        '
        'AGY_URLTextBox
        '
        Me.AGY_URLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_URL", True))
        Me.AGY_URLTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_URLTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_URLTextBox.Location = New System.Drawing.Point(372, 39)
        Me.AGY_URLTextBox.Name = "AGY_URLTextBox"
        Me.AGY_URLTextBox.ReadOnly = True
        Me.AGY_URLTextBox.Size = New System.Drawing.Size(10, 18)
        Me.AGY_URLTextBox.TabIndex = 11
        Me.AGY_URLTextBox.TabStop = False
        '
        'AGY_FAXTextBox
        '
        Me.AGY_FAXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_FAX", True))
        Me.AGY_FAXTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_FAXTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_FAXTextBox.Location = New System.Drawing.Point(298, 136)
        Me.AGY_FAXTextBox.Name = "AGY_FAXTextBox"
        Me.AGY_FAXTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AGY_FAXTextBox.TabIndex = 9
        '
        'AGY_IDTextBox
        '
        Me.AGY_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_ID", True))
        Me.AGY_IDTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_IDTextBox.Location = New System.Drawing.Point(356, 39)
        Me.AGY_IDTextBox.Name = "AGY_IDTextBox"
        Me.AGY_IDTextBox.ReadOnly = True
        Me.AGY_IDTextBox.Size = New System.Drawing.Size(10, 18)
        Me.AGY_IDTextBox.TabIndex = 1
        Me.AGY_IDTextBox.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(AGY_TempRegDateLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 80)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(445, 312)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Registration Information"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SteelBlue
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(439, 19)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "** DATABASE UNREGISTERED **"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(15, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(417, 70)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.SubscrDate)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.AgyNameBox)
        Me.GroupBox2.Controls.Add(Me.btnClearReg)
        Me.GroupBox2.Controls.Add(Me.btnSubmitCode)
        Me.GroupBox2.Controls.Add(Me.AGY_REG1TextBox)
        Me.GroupBox2.Controls.Add(AGY_UsesLabel)
        Me.GroupBox2.Controls.Add(Me.AGY_UsesTextBox)
        Me.GroupBox2.Controls.Add(AGY_RegisteredLabel)
        Me.GroupBox2.Controls.Add(Me.AGY_RegisteredTextBox)
        Me.GroupBox2.Controls.Add(Me.AGY_FinalREGTextBox)
        Me.GroupBox2.Controls.Add(Me.AGY_REG2TextBox)
        Me.GroupBox2.Controls.Add(AGY_REG2Label)
        Me.GroupBox2.Controls.Add(Me.AGY_REG3TextBox)
        Me.GroupBox2.Controls.Add(Me.AGY_REG4TextBox)
        Me.GroupBox2.Controls.Add(Me.AGY_REG5TextBox)
        Me.GroupBox2.Controls.Add(Me.AGY_TempRegDateTextBox)
        Me.GroupBox2.Controls.Add(Me.AGY_CurrentDateTextBox)
        Me.GroupBox2.Controls.Add(Me.AGY_AgencyNameTextBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 180)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Register the current database by entering registration code here"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(285, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 14)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "Subscriber #"
        '
        'SubscrDate
        '
        Me.SubscrDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscrDate.Location = New System.Drawing.Point(360, 61)
        Me.SubscrDate.Name = "SubscrDate"
        Me.SubscrDate.Size = New System.Drawing.Size(62, 20)
        Me.SubscrDate.TabIndex = 25
        Me.SubscrDate.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(6, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 14)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Registration #"
        '
        'AgyNameBox
        '
        Me.AgyNameBox.Location = New System.Drawing.Point(6, 35)
        Me.AgyNameBox.Name = "AgyNameBox"
        Me.AgyNameBox.Size = New System.Drawing.Size(416, 21)
        Me.AgyNameBox.TabIndex = 0
        '
        'btnClearReg
        '
        Me.btnClearReg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearReg.ForeColor = System.Drawing.Color.Blue
        Me.btnClearReg.Location = New System.Drawing.Point(19, 149)
        Me.btnClearReg.Name = "btnClearReg"
        Me.btnClearReg.Size = New System.Drawing.Size(128, 23)
        Me.btnClearReg.TabIndex = 21
        Me.btnClearReg.Text = " **Clear Registration**"
        Me.btnClearReg.UseVisualStyleBackColor = True
        '
        'btnSubmitCode
        '
        Me.btnSubmitCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubmitCode.Location = New System.Drawing.Point(19, 119)
        Me.btnSubmitCode.Name = "btnSubmitCode"
        Me.btnSubmitCode.Size = New System.Drawing.Size(128, 23)
        Me.btnSubmitCode.TabIndex = 20
        Me.btnSubmitCode.Text = "Submit Registration"
        Me.btnSubmitCode.UseVisualStyleBackColor = True
        '
        'AGY_REG1TextBox
        '
        Me.AGY_REG1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_REG1", True))
        Me.AGY_REG1TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_REG1TextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_REG1TextBox.Location = New System.Drawing.Point(6, 87)
        Me.AGY_REG1TextBox.Name = "AGY_REG1TextBox"
        Me.AGY_REG1TextBox.Size = New System.Drawing.Size(96, 20)
        Me.AGY_REG1TextBox.TabIndex = 1
        '
        'AGY_UsesTextBox
        '
        Me.AGY_UsesTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AGY_UsesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Uses", True))
        Me.AGY_UsesTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_UsesTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.AGY_UsesTextBox.Location = New System.Drawing.Point(326, 121)
        Me.AGY_UsesTextBox.Name = "AGY_UsesTextBox"
        Me.AGY_UsesTextBox.ReadOnly = True
        Me.AGY_UsesTextBox.Size = New System.Drawing.Size(96, 20)
        Me.AGY_UsesTextBox.TabIndex = 7
        Me.AGY_UsesTextBox.TabStop = False
        '
        'AGY_RegisteredTextBox
        '
        Me.AGY_RegisteredTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AGY_RegisteredTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Registered", True))
        Me.AGY_RegisteredTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_RegisteredTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.AGY_RegisteredTextBox.Location = New System.Drawing.Point(326, 147)
        Me.AGY_RegisteredTextBox.Name = "AGY_RegisteredTextBox"
        Me.AGY_RegisteredTextBox.ReadOnly = True
        Me.AGY_RegisteredTextBox.Size = New System.Drawing.Size(96, 20)
        Me.AGY_RegisteredTextBox.TabIndex = 8
        Me.AGY_RegisteredTextBox.TabStop = False
        '
        'AGY_FinalREGTextBox
        '
        Me.AGY_FinalREGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_FinalREG", True))
        Me.AGY_FinalREGTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_FinalREGTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_FinalREGTextBox.Location = New System.Drawing.Point(364, 87)
        Me.AGY_FinalREGTextBox.Name = "AGY_FinalREGTextBox"
        Me.AGY_FinalREGTextBox.Size = New System.Drawing.Size(58, 20)
        Me.AGY_FinalREGTextBox.TabIndex = 6
        '
        'AGY_REG2TextBox
        '
        Me.AGY_REG2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_REG2", True))
        Me.AGY_REG2TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_REG2TextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_REG2TextBox.Location = New System.Drawing.Point(108, 87)
        Me.AGY_REG2TextBox.Name = "AGY_REG2TextBox"
        Me.AGY_REG2TextBox.Size = New System.Drawing.Size(58, 20)
        Me.AGY_REG2TextBox.TabIndex = 2
        '
        'AGY_REG3TextBox
        '
        Me.AGY_REG3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_REG3", True))
        Me.AGY_REG3TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_REG3TextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_REG3TextBox.Location = New System.Drawing.Point(172, 87)
        Me.AGY_REG3TextBox.Name = "AGY_REG3TextBox"
        Me.AGY_REG3TextBox.Size = New System.Drawing.Size(58, 20)
        Me.AGY_REG3TextBox.TabIndex = 3
        '
        'AGY_REG4TextBox
        '
        Me.AGY_REG4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_REG4", True))
        Me.AGY_REG4TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_REG4TextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_REG4TextBox.Location = New System.Drawing.Point(236, 87)
        Me.AGY_REG4TextBox.Name = "AGY_REG4TextBox"
        Me.AGY_REG4TextBox.Size = New System.Drawing.Size(58, 20)
        Me.AGY_REG4TextBox.TabIndex = 4
        '
        'AGY_REG5TextBox
        '
        Me.AGY_REG5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_REG5", True))
        Me.AGY_REG5TextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_REG5TextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_REG5TextBox.Location = New System.Drawing.Point(300, 87)
        Me.AGY_REG5TextBox.Name = "AGY_REG5TextBox"
        Me.AGY_REG5TextBox.Size = New System.Drawing.Size(58, 20)
        Me.AGY_REG5TextBox.TabIndex = 5
        '
        'AGY_TempRegDateTextBox
        '
        Me.AGY_TempRegDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_TempRegDate", True))
        Me.AGY_TempRegDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_TempRegDateTextBox.Location = New System.Drawing.Point(375, 121)
        Me.AGY_TempRegDateTextBox.Name = "AGY_TempRegDateTextBox"
        Me.AGY_TempRegDateTextBox.ReadOnly = True
        Me.AGY_TempRegDateTextBox.Size = New System.Drawing.Size(10, 20)
        Me.AGY_TempRegDateTextBox.TabIndex = 17
        Me.AGY_TempRegDateTextBox.TabStop = False
        '
        'AGY_CurrentDateTextBox
        '
        Me.AGY_CurrentDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_CurrentDate", True))
        Me.AGY_CurrentDateTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_CurrentDateTextBox.Location = New System.Drawing.Point(359, 121)
        Me.AGY_CurrentDateTextBox.Name = "AGY_CurrentDateTextBox"
        Me.AGY_CurrentDateTextBox.ReadOnly = True
        Me.AGY_CurrentDateTextBox.Size = New System.Drawing.Size(10, 20)
        Me.AGY_CurrentDateTextBox.TabIndex = 11
        Me.AGY_CurrentDateTextBox.TabStop = False
        '
        'AGY_AgencyNameTextBox1
        '
        Me.AGY_AgencyNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_AgencyName", True))
        Me.AGY_AgencyNameTextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_AgencyNameTextBox1.Location = New System.Drawing.Point(391, 121)
        Me.AGY_AgencyNameTextBox1.Name = "AGY_AgencyNameTextBox1"
        Me.AGY_AgencyNameTextBox1.ReadOnly = True
        Me.AGY_AgencyNameTextBox1.Size = New System.Drawing.Size(12, 20)
        Me.AGY_AgencyNameTextBox1.TabIndex = 24
        Me.AGY_AgencyNameTextBox1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 80)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(445, 312)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "CYDERIA 2006 Path Settings"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.SteelBlue
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(3, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(439, 19)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "** CYDERIA 2006 PRIMARY DATABASE SETTINGS **"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label14)
        Me.GroupBox10.Controls.Add(Me.btnCompactK9)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(28, 244)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(402, 57)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Compact the current CYDERIA 2006 Database"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(15, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(178, 37)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Compacting can increase Database transaction speed."
        '
        'btnCompactK9
        '
        Me.btnCompactK9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompactK9.ForeColor = System.Drawing.Color.Blue
        Me.btnCompactK9.Location = New System.Drawing.Point(215, 20)
        Me.btnCompactK9.Name = "btnCompactK9"
        Me.btnCompactK9.Size = New System.Drawing.Size(181, 23)
        Me.btnCompactK9.TabIndex = 6
        Me.btnCompactK9.Text = "Compact Database"
        Me.btnCompactK9.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(399, 80)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.btnResetPath)
        Me.GroupBox4.Controls.Add(Me.DbPath)
        Me.GroupBox4.Controls.Add(Me.btnSetk9path)
        Me.GroupBox4.Controls.Add(Me.txtDBPath)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(30, 118)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(402, 110)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Primary CYDERIA 2006 Database path"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(254, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(140, 12)
        Me.Label35.TabIndex = 53
        Me.Label35.Text = "Double-click to enable Path field"
        '
        'btnResetPath
        '
        Me.btnResetPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnResetPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetPath.ForeColor = System.Drawing.Color.Blue
        Me.btnResetPath.Location = New System.Drawing.Point(163, 57)
        Me.btnResetPath.Name = "btnResetPath"
        Me.btnResetPath.Size = New System.Drawing.Size(138, 23)
        Me.btnResetPath.TabIndex = 2
        Me.btnResetPath.Text = "Reset path to default"
        Me.btnResetPath.UseVisualStyleBackColor = False
        '
        'DbPath
        '
        Me.DbPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "DBPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DbPath.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbPath.ForeColor = System.Drawing.Color.Black
        Me.DbPath.Location = New System.Drawing.Point(6, 30)
        Me.DbPath.Name = "DbPath"
        Me.DbPath.ReadOnly = True
        Me.DbPath.Size = New System.Drawing.Size(388, 18)
        Me.DbPath.TabIndex = 2
        Me.DbPath.Text = Global.WELDEFEN.My.MySettings.Default.DBPath
        '
        'btnSetk9path
        '
        Me.btnSetk9path.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetk9path.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetk9path.ForeColor = System.Drawing.Color.Blue
        Me.btnSetk9path.Image = CType(resources.GetObject("btnSetk9path.Image"), System.Drawing.Image)
        Me.btnSetk9path.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetk9path.Location = New System.Drawing.Point(307, 57)
        Me.btnSetk9path.Name = "btnSetk9path"
        Me.btnSetk9path.Size = New System.Drawing.Size(89, 23)
        Me.btnSetk9path.TabIndex = 1
        Me.btnSetk9path.Text = "Browse..."
        Me.btnSetk9path.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetk9path.UseVisualStyleBackColor = False
        '
        'txtDBPath
        '
        Me.txtDBPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "K9ConnString", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtDBPath.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDBPath.Location = New System.Drawing.Point(329, 30)
        Me.txtDBPath.Name = "txtDBPath"
        Me.txtDBPath.Size = New System.Drawing.Size(10, 18)
        Me.txtDBPath.TabIndex = 3
        Me.txtDBPath.Text = Global.WELDEFEN.My.MySettings.Default.K9ConnString
        Me.txtDBPath.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Checked = Global.WELDEFEN.My.MySettings.Default.SetAllDBPaths
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.WELDEFEN.My.MySettings.Default, "SetAllDBPaths", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5.Location = New System.Drawing.Point(6, 54)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(151, 46)
        Me.CheckBox5.TabIndex = 52
        Me.CheckBox5.Text = "Set all database paths to this directory when changed (Recomended)."
        Me.ToolTip1.SetToolTip(Me.CheckBox5, "This sets all necessary database paths tothe same directory as that of the CYDERIA " & _
                "2006 database. You must 'Browse' to select a database before thi will work. ")
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 80)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(445, 312)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "NameBase Path Settings"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.SteelBlue
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(3, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(439, 19)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "** LE NAMEBASE DATABASE SETTINGS **"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(26, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(398, 73)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnResetZipPath)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(20, 204)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(404, 88)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Zip Code Database Path"
        '
        'btnResetZipPath
        '
        Me.btnResetZipPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnResetZipPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetZipPath.ForeColor = System.Drawing.Color.Blue
        Me.btnResetZipPath.Location = New System.Drawing.Point(258, 59)
        Me.btnResetZipPath.Name = "btnResetZipPath"
        Me.btnResetZipPath.Size = New System.Drawing.Size(140, 23)
        Me.btnResetZipPath.TabIndex = 7
        Me.btnResetZipPath.Text = "Reset Zip Code DB Path"
        Me.btnResetZipPath.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(392, 54)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.btnCompactNameBase)
        Me.GroupBox5.Controls.Add(Me.btnSetNbPathDefault)
        Me.GroupBox5.Controls.Add(Me.txtNbPath)
        Me.GroupBox5.Controls.Add(Me.btnSetNbPath)
        Me.GroupBox5.Controls.Add(Me.txtNbConnStr)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(20, 111)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(404, 87)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "NameBase Database path"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(258, 17)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(140, 12)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "Double-click to enable Path field"
        '
        'btnCompactNameBase
        '
        Me.btnCompactNameBase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompactNameBase.ForeColor = System.Drawing.Color.Blue
        Me.btnCompactNameBase.Location = New System.Drawing.Point(9, 56)
        Me.btnCompactNameBase.Name = "btnCompactNameBase"
        Me.btnCompactNameBase.Size = New System.Drawing.Size(124, 23)
        Me.btnCompactNameBase.TabIndex = 10
        Me.btnCompactNameBase.Text = "Compact Database"
        Me.btnCompactNameBase.UseVisualStyleBackColor = True
        '
        'btnSetNbPathDefault
        '
        Me.btnSetNbPathDefault.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetNbPathDefault.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetNbPathDefault.ForeColor = System.Drawing.Color.Blue
        Me.btnSetNbPathDefault.Location = New System.Drawing.Point(167, 56)
        Me.btnSetNbPathDefault.Name = "btnSetNbPathDefault"
        Me.btnSetNbPathDefault.Size = New System.Drawing.Size(138, 23)
        Me.btnSetNbPathDefault.TabIndex = 2
        Me.btnSetNbPathDefault.Text = "Reset path to default"
        Me.btnSetNbPathDefault.UseVisualStyleBackColor = False
        '
        'txtNbPath
        '
        Me.txtNbPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "NbDbPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtNbPath.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNbPath.ForeColor = System.Drawing.Color.Black
        Me.txtNbPath.Location = New System.Drawing.Point(6, 32)
        Me.txtNbPath.Name = "txtNbPath"
        Me.txtNbPath.ReadOnly = True
        Me.txtNbPath.Size = New System.Drawing.Size(392, 18)
        Me.txtNbPath.TabIndex = 2
        Me.txtNbPath.Text = Global.WELDEFEN.My.MySettings.Default.NbDbPath
        '
        'btnSetNbPath
        '
        Me.btnSetNbPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetNbPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetNbPath.ForeColor = System.Drawing.Color.Blue
        Me.btnSetNbPath.Image = CType(resources.GetObject("btnSetNbPath.Image"), System.Drawing.Image)
        Me.btnSetNbPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetNbPath.Location = New System.Drawing.Point(311, 56)
        Me.btnSetNbPath.Name = "btnSetNbPath"
        Me.btnSetNbPath.Size = New System.Drawing.Size(87, 23)
        Me.btnSetNbPath.TabIndex = 1
        Me.btnSetNbPath.Text = "Browse..."
        Me.btnSetNbPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetNbPath.UseVisualStyleBackColor = False
        '
        'txtNbConnStr
        '
        Me.txtNbConnStr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "NBConnStr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtNbConnStr.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNbConnStr.Location = New System.Drawing.Point(377, 32)
        Me.txtNbConnStr.Name = "txtNbConnStr"
        Me.txtNbConnStr.Size = New System.Drawing.Size(10, 18)
        Me.txtNbConnStr.TabIndex = 6
        Me.txtNbConnStr.Text = Global.WELDEFEN.My.MySettings.Default.NBConnStr
        Me.txtNbConnStr.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 80)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(445, 312)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Daily Log Path Settings"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.SteelBlue
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(3, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(439, 19)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "** DAILY LOG DATABASE PATH SETTINGS **"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Button3)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(30, 231)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(402, 57)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Compact the current Daily Log Database"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(15, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(178, 37)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Compacting can increase Database transaction speed."
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(215, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(181, 23)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Compact Database"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(405, 80)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.btnResetLogPath)
        Me.GroupBox6.Controls.Add(Me.TextBox1)
        Me.GroupBox6.Controls.Add(Me.btnSetLogPath)
        Me.GroupBox6.Controls.Add(Me.TextBox2)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(30, 138)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(402, 87)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Primary Daily Log Database path"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(256, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(140, 12)
        Me.Label38.TabIndex = 56
        Me.Label38.Text = "Double-click to enable Path field"
        '
        'btnResetLogPath
        '
        Me.btnResetLogPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnResetLogPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetLogPath.ForeColor = System.Drawing.Color.Blue
        Me.btnResetLogPath.Location = New System.Drawing.Point(165, 57)
        Me.btnResetLogPath.Name = "btnResetLogPath"
        Me.btnResetLogPath.Size = New System.Drawing.Size(138, 23)
        Me.btnResetLogPath.TabIndex = 2
        Me.btnResetLogPath.Text = "Reset path to default"
        Me.btnResetLogPath.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "LogPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(6, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(390, 18)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = Global.WELDEFEN.My.MySettings.Default.LogPath
        '
        'btnSetLogPath
        '
        Me.btnSetLogPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetLogPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetLogPath.ForeColor = System.Drawing.Color.Blue
        Me.btnSetLogPath.Image = CType(resources.GetObject("btnSetLogPath.Image"), System.Drawing.Image)
        Me.btnSetLogPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetLogPath.Location = New System.Drawing.Point(309, 57)
        Me.btnSetLogPath.Name = "btnSetLogPath"
        Me.btnSetLogPath.Size = New System.Drawing.Size(87, 23)
        Me.btnSetLogPath.TabIndex = 1
        Me.btnSetLogPath.Text = "Browse..."
        Me.btnSetLogPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetLogPath.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "LogConnString", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(363, 33)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(20, 18)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = Global.WELDEFEN.My.MySettings.Default.LogConnString
        Me.TextBox2.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Location = New System.Drawing.Point(4, 80)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(445, 312)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Restore Blank Databases"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TextBox9)
        Me.GroupBox21.Controls.Add(Me.btnRootDir)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox21.Location = New System.Drawing.Point(17, 239)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(411, 50)
        Me.GroupBox21.TabIndex = 25
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Default Root Data Directory"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "defaultDataRoot", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(6, 21)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(360, 20)
        Me.TextBox9.TabIndex = 3
        Me.TextBox9.Text = Global.WELDEFEN.My.MySettings.Default.defaultDataRoot
        '
        'btnRootDir
        '
        Me.btnRootDir.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRootDir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRootDir.ForeColor = System.Drawing.Color.Blue
        Me.btnRootDir.Image = CType(resources.GetObject("btnRootDir.Image"), System.Drawing.Image)
        Me.btnRootDir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRootDir.Location = New System.Drawing.Point(368, 20)
        Me.btnRootDir.Name = "btnRootDir"
        Me.btnRootDir.Size = New System.Drawing.Size(30, 23)
        Me.btnRootDir.TabIndex = 2
        Me.btnRootDir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRootDir.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.SteelBlue
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(445, 19)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "** DATABASE RESTORATION **"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.btnResetDefault)
        Me.GroupBox11.Controls.Add(Me.Label6)
        Me.GroupBox11.Controls.Add(Me.btnRestoreDBs)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(17, 43)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(411, 190)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Replace Databases With new/empty Databases"
        '
        'btnResetDefault
        '
        Me.btnResetDefault.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetDefault.Location = New System.Drawing.Point(297, 24)
        Me.btnResetDefault.Name = "btnResetDefault"
        Me.btnResetDefault.Size = New System.Drawing.Size(93, 23)
        Me.btnResetDefault.TabIndex = 3
        Me.btnResetDefault.Text = "Reset Default Path"
        Me.btnResetDefault.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(123, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 24)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "** WARNING **"
        '
        'btnRestoreDBs
        '
        Me.btnRestoreDBs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestoreDBs.ForeColor = System.Drawing.Color.Blue
        Me.btnRestoreDBs.Location = New System.Drawing.Point(15, 156)
        Me.btnRestoreDBs.Name = "btnRestoreDBs"
        Me.btnRestoreDBs.Size = New System.Drawing.Size(375, 23)
        Me.btnRestoreDBs.TabIndex = 1
        Me.btnRestoreDBs.Text = "Overwrite default databases with blank databases"
        Me.btnRestoreDBs.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(378, 103)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.CheckBox6)
        Me.TabPage7.Controls.Add(Me.CheckBox4)
        Me.TabPage7.Controls.Add(Me.Label19)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.GroupBox3)
        Me.TabPage7.Controls.Add(Me.CheckBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 80)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(445, 312)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Backup Folder Information"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = Global.WELDEFEN.My.MySettings.Default.BackupOnExport
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.WELDEFEN.My.MySettings.Default, "BackupOnExport", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.Location = New System.Drawing.Point(27, 288)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(283, 18)
        Me.CheckBox6.TabIndex = 25
        Me.CheckBox6.Text = "Request Secondary Backups before records exports"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = Global.WELDEFEN.My.MySettings.Default.AutoSecBackup
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.WELDEFEN.My.MySettings.Default, "AutoSecBackup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox4.Location = New System.Drawing.Point(27, 264)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(243, 18)
        Me.CheckBox4.TabIndex = 24
        Me.CheckBox4.Text = "Request Secondary Backups Every 15 days."
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.SteelBlue
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(445, 19)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "** BACKUP INFORMATION **"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(394, 64)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.btnResetBackup)
        Me.GroupBox3.Controls.Add(Me.btnFolderSelect)
        Me.GroupBox3.Controls.Add(Me.AGY_BAKPathNameTextBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(27, 145)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(382, 91)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Backup Database Path"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(236, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 12)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Double-click to enable Path field"
        '
        'btnResetBackup
        '
        Me.btnResetBackup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnResetBackup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetBackup.ForeColor = System.Drawing.Color.Blue
        Me.btnResetBackup.Location = New System.Drawing.Point(140, 59)
        Me.btnResetBackup.Name = "btnResetBackup"
        Me.btnResetBackup.Size = New System.Drawing.Size(138, 23)
        Me.btnResetBackup.TabIndex = 4
        Me.btnResetBackup.Text = "Reset path to default"
        Me.ToolTip1.SetToolTip(Me.btnResetBackup, "Resets the path to 'C:\Program Files\CYDERIA06 Backup' creating a new directory with" & _
                " an initial backup, if necessary")
        Me.btnResetBackup.UseVisualStyleBackColor = False
        '
        'btnFolderSelect
        '
        Me.btnFolderSelect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFolderSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFolderSelect.ForeColor = System.Drawing.Color.Blue
        Me.btnFolderSelect.Image = CType(resources.GetObject("btnFolderSelect.Image"), System.Drawing.Image)
        Me.btnFolderSelect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFolderSelect.Location = New System.Drawing.Point(284, 59)
        Me.btnFolderSelect.Name = "btnFolderSelect"
        Me.btnFolderSelect.Size = New System.Drawing.Size(92, 23)
        Me.btnFolderSelect.TabIndex = 3
        Me.btnFolderSelect.Text = "Browse..."
        Me.btnFolderSelect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFolderSelect.UseVisualStyleBackColor = False
        '
        'AGY_BAKPathNameTextBox
        '
        Me.AGY_BAKPathNameTextBox.BackColor = System.Drawing.Color.White
        Me.AGY_BAKPathNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "BackupPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AGY_BAKPathNameTextBox.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_BAKPathNameTextBox.ForeColor = System.Drawing.Color.Black
        Me.AGY_BAKPathNameTextBox.Location = New System.Drawing.Point(9, 35)
        Me.AGY_BAKPathNameTextBox.Name = "AGY_BAKPathNameTextBox"
        Me.AGY_BAKPathNameTextBox.ReadOnly = True
        Me.AGY_BAKPathNameTextBox.Size = New System.Drawing.Size(367, 18)
        Me.AGY_BAKPathNameTextBox.TabIndex = 1
        Me.AGY_BAKPathNameTextBox.Text = Global.WELDEFEN.My.MySettings.Default.BackupPath
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = Global.WELDEFEN.My.MySettings.Default.BackupOnShutdown
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.WELDEFEN.My.MySettings.Default, "BackupOnShutdown", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(27, 240)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(218, 18)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Perform automatic backup on shutdown"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.GroupBox20)
        Me.TabPage8.Controls.Add(Me.Label28)
        Me.TabPage8.Controls.Add(Me.Label20)
        Me.TabPage8.Controls.Add(Me.GroupBox8)
        Me.TabPage8.Controls.Add(Me.ShowInfoBarCheck)
        Me.TabPage8.Location = New System.Drawing.Point(4, 80)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(445, 312)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Other Options"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button1)
        Me.GroupBox20.Controls.Add(Me.btnPicBrowse)
        Me.GroupBox20.Controls.Add(Me.txtPicPath)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox20.Location = New System.Drawing.Point(20, 228)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(415, 79)
        Me.GroupBox20.TabIndex = 32
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Picture Folder Path Settings"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(154, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Reset path to default"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnPicBrowse
        '
        Me.btnPicBrowse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPicBrowse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPicBrowse.ForeColor = System.Drawing.Color.Blue
        Me.btnPicBrowse.Image = CType(resources.GetObject("btnPicBrowse.Image"), System.Drawing.Image)
        Me.btnPicBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPicBrowse.Location = New System.Drawing.Point(298, 47)
        Me.btnPicBrowse.Name = "btnPicBrowse"
        Me.btnPicBrowse.Size = New System.Drawing.Size(89, 23)
        Me.btnPicBrowse.TabIndex = 3
        Me.btnPicBrowse.Text = "Browse..."
        Me.btnPicBrowse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPicBrowse.UseVisualStyleBackColor = False
        '
        'txtPicPath
        '
        Me.txtPicPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "PicturePath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPicPath.Location = New System.Drawing.Point(9, 20)
        Me.txtPicPath.Name = "txtPicPath"
        Me.txtPicPath.Size = New System.Drawing.Size(378, 21)
        Me.txtPicPath.TabIndex = 0
        Me.txtPicPath.Text = Global.WELDEFEN.My.MySettings.Default.PicturePath
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(218, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(214, 33)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "These settings will be in effect for anyone connecting to the current Database."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(445, 19)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "** ADDITIONAL DATABASE-WIDE SETTINGS **"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(AGY_Pref4Label)
        Me.GroupBox8.Controls.Add(Me.AGY_Pref3ComboBox)
        Me.GroupBox8.Controls.Add(AGY_Pref2Label)
        Me.GroupBox8.Controls.Add(AGY_Pref1Label)
        Me.GroupBox8.Controls.Add(Me.AGY_Pref1ComboBox)
        Me.GroupBox8.Controls.Add(Me.AGY_Pref2ComboBox)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(20, 99)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(415, 111)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Additional Database Wide Settings"
        '
        'AGY_Pref3ComboBox
        '
        Me.AGY_Pref3ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Pref3", True))
        Me.AGY_Pref3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AGY_Pref3ComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_Pref3ComboBox.FormattingEnabled = True
        Me.AGY_Pref3ComboBox.Items.AddRange(New Object() {"No", "Yes"})
        Me.AGY_Pref3ComboBox.Location = New System.Drawing.Point(330, 81)
        Me.AGY_Pref3ComboBox.Name = "AGY_Pref3ComboBox"
        Me.AGY_Pref3ComboBox.Size = New System.Drawing.Size(57, 23)
        Me.AGY_Pref3ComboBox.TabIndex = 29
        '
        'AGY_Pref1ComboBox
        '
        Me.AGY_Pref1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Pref1", True))
        Me.AGY_Pref1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AGY_Pref1ComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_Pref1ComboBox.FormattingEnabled = True
        Me.AGY_Pref1ComboBox.Items.AddRange(New Object() {"No", "Yes"})
        Me.AGY_Pref1ComboBox.Location = New System.Drawing.Point(330, 23)
        Me.AGY_Pref1ComboBox.Name = "AGY_Pref1ComboBox"
        Me.AGY_Pref1ComboBox.Size = New System.Drawing.Size(57, 23)
        Me.AGY_Pref1ComboBox.TabIndex = 27
        '
        'AGY_Pref2ComboBox
        '
        Me.AGY_Pref2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgencyInfoBindingSource, "AGY_Pref2", True))
        Me.AGY_Pref2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AGY_Pref2ComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGY_Pref2ComboBox.FormattingEnabled = True
        Me.AGY_Pref2ComboBox.Items.AddRange(New Object() {"No", "Yes"})
        Me.AGY_Pref2ComboBox.Location = New System.Drawing.Point(330, 52)
        Me.AGY_Pref2ComboBox.Name = "AGY_Pref2ComboBox"
        Me.AGY_Pref2ComboBox.Size = New System.Drawing.Size(57, 23)
        Me.AGY_Pref2ComboBox.TabIndex = 28
        '
        'ShowInfoBarCheck
        '
        Me.ShowInfoBarCheck.AutoSize = True
        Me.ShowInfoBarCheck.Checked = Global.WELDEFEN.My.MySettings.Default.ShowInfoBar
        Me.ShowInfoBarCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.WELDEFEN.My.MySettings.Default, "ShowInfoBar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShowInfoBarCheck.Location = New System.Drawing.Point(20, 51)
        Me.ShowInfoBarCheck.Name = "ShowInfoBarCheck"
        Me.ShowInfoBarCheck.Size = New System.Drawing.Size(146, 18)
        Me.ShowInfoBarCheck.TabIndex = 31
        Me.ShowInfoBarCheck.Text = "Show InfoBar on Startup"
        Me.ShowInfoBarCheck.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label26)
        Me.TabPage9.Controls.Add(Me.GroupBox12)
        Me.TabPage9.Controls.Add(Me.Label16)
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Location = New System.Drawing.Point(4, 80)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(445, 312)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Expense Path Settings"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.SteelBlue
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(445, 19)
        Me.Label26.TabIndex = 23
        Me.Label26.Text = "** EXPENSE DATABASE SETTINGS **"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label15)
        Me.GroupBox12.Controls.Add(Me.btnCompactExpense)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(30, 245)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(402, 57)
        Me.GroupBox12.TabIndex = 13
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Compact the current Expense Database"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(15, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(178, 37)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Compacting can increase Database transaction speed."
        '
        'btnCompactExpense
        '
        Me.btnCompactExpense.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompactExpense.ForeColor = System.Drawing.Color.Blue
        Me.btnCompactExpense.Location = New System.Drawing.Point(215, 19)
        Me.btnCompactExpense.Name = "btnCompactExpense"
        Me.btnCompactExpense.Size = New System.Drawing.Size(181, 23)
        Me.btnCompactExpense.TabIndex = 9
        Me.btnCompactExpense.Text = "Compact Database"
        Me.btnCompactExpense.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(25, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(405, 74)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Controls.Add(Me.btnDefaultExpensePath)
        Me.GroupBox13.Controls.Add(Me.TextBox3)
        Me.GroupBox13.Controls.Add(Me.btnExpenseBrowse)
        Me.GroupBox13.Controls.Add(Me.TextBox4)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(30, 138)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(402, 83)
        Me.GroupBox13.TabIndex = 11
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Primary Expense Database path"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(256, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(140, 12)
        Me.Label36.TabIndex = 54
        Me.Label36.Text = "Double-click to enable Path field"
        '
        'btnDefaultExpensePath
        '
        Me.btnDefaultExpensePath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDefaultExpensePath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDefaultExpensePath.ForeColor = System.Drawing.Color.Blue
        Me.btnDefaultExpensePath.Location = New System.Drawing.Point(165, 54)
        Me.btnDefaultExpensePath.Name = "btnDefaultExpensePath"
        Me.btnDefaultExpensePath.Size = New System.Drawing.Size(138, 23)
        Me.btnDefaultExpensePath.TabIndex = 2
        Me.btnDefaultExpensePath.Text = "Reset path to default"
        Me.btnDefaultExpensePath.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "K9ExpensePath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(6, 30)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(390, 18)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = Global.WELDEFEN.My.MySettings.Default.K9ExpensePath
        '
        'btnExpenseBrowse
        '
        Me.btnExpenseBrowse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExpenseBrowse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExpenseBrowse.ForeColor = System.Drawing.Color.Blue
        Me.btnExpenseBrowse.Image = CType(resources.GetObject("btnExpenseBrowse.Image"), System.Drawing.Image)
        Me.btnExpenseBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExpenseBrowse.Location = New System.Drawing.Point(309, 54)
        Me.btnExpenseBrowse.Name = "btnExpenseBrowse"
        Me.btnExpenseBrowse.Size = New System.Drawing.Size(87, 23)
        Me.btnExpenseBrowse.TabIndex = 1
        Me.btnExpenseBrowse.Text = "Browse..."
        Me.btnExpenseBrowse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExpenseBrowse.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "K9ExpenseConnString", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(369, 30)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(20, 18)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.Text = Global.WELDEFEN.My.MySettings.Default.K9ExpenseConnString
        Me.TextBox4.Visible = False
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label23)
        Me.TabPage10.Controls.Add(Me.Label18)
        Me.TabPage10.Controls.Add(Me.Label17)
        Me.TabPage10.Controls.Add(Me.GroupBox14)
        Me.TabPage10.Location = New System.Drawing.Point(4, 80)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(445, 312)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Training Facility Functions"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.SteelBlue
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(445, 19)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "** NEW TRAINEE/ K-9 DATABASE CREATION **"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(25, 219)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(399, 75)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = resources.GetString("Label18.Text")
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(25, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(399, 108)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.btnNewKpDb)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox14.Location = New System.Drawing.Point(28, 156)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(396, 56)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Trainee Database Creation"
        '
        'btnNewKpDb
        '
        Me.btnNewKpDb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNewKpDb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewKpDb.ForeColor = System.Drawing.Color.Blue
        Me.btnNewKpDb.Location = New System.Drawing.Point(177, 21)
        Me.btnNewKpDb.Name = "btnNewKpDb"
        Me.btnNewKpDb.Size = New System.Drawing.Size(203, 23)
        Me.btnNewKpDb.TabIndex = 3
        Me.btnNewKpDb.Text = "Create a new Trainee Database"
        Me.btnNewKpDb.UseVisualStyleBackColor = False
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label29)
        Me.TabPage11.Controls.Add(Me.GroupBox18)
        Me.TabPage11.Controls.Add(Me.GroupBox17)
        Me.TabPage11.Controls.Add(Me.GroupBox16)
        Me.TabPage11.Controls.Add(Me.GroupBox15)
        Me.TabPage11.Location = New System.Drawing.Point(4, 80)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(445, 312)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Export Settings"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(3, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(439, 57)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CheckBox2)
        Me.GroupBox18.Controls.Add(Me.btnSetExtK9Path)
        Me.GroupBox18.Controls.Add(Me.txtExtK9DB)
        Me.GroupBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox18.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(420, 87)
        Me.GroupBox18.TabIndex = 4
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "External CYDERIA 2006 Database Path Setting"
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = Global.WELDEFEN.My.MySettings.Default.SetAllDBPaths
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.WELDEFEN.My.MySettings.Default, "SetAllDBPaths", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(6, 49)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(369, 25)
        Me.CheckBox2.TabIndex = 53
        Me.CheckBox2.Text = "Set all database paths to this directory when changed (Recomended)."
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "This sets all necessary database paths tothe same directory as that of the CYDERIA " & _
                "2006 database. You must 'Browse' to select a database before thi will work. ")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'btnSetExtK9Path
        '
        Me.btnSetExtK9Path.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetExtK9Path.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetExtK9Path.ForeColor = System.Drawing.Color.Blue
        Me.btnSetExtK9Path.Image = CType(resources.GetObject("btnSetExtK9Path.Image"), System.Drawing.Image)
        Me.btnSetExtK9Path.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetExtK9Path.Location = New System.Drawing.Point(384, 19)
        Me.btnSetExtK9Path.Name = "btnSetExtK9Path"
        Me.btnSetExtK9Path.Size = New System.Drawing.Size(30, 23)
        Me.btnSetExtK9Path.TabIndex = 2
        Me.btnSetExtK9Path.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetExtK9Path.UseVisualStyleBackColor = False
        '
        'txtExtK9DB
        '
        Me.txtExtK9DB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "K9ExternalDB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtExtK9DB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtK9DB.ForeColor = System.Drawing.Color.Black
        Me.txtExtK9DB.Location = New System.Drawing.Point(6, 19)
        Me.txtExtK9DB.Name = "txtExtK9DB"
        Me.txtExtK9DB.Size = New System.Drawing.Size(377, 20)
        Me.txtExtK9DB.TabIndex = 1
        Me.txtExtK9DB.Text = Global.WELDEFEN.My.MySettings.Default.K9ExternalDB
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.txtExtNBDB)
        Me.GroupBox17.Controls.Add(Me.btnSetExtNBPath)
        Me.GroupBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox17.Location = New System.Drawing.Point(12, 158)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(420, 50)
        Me.GroupBox17.TabIndex = 3
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "External NameBase Database Path Setting"
        '
        'txtExtNBDB
        '
        Me.txtExtNBDB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "NBExternalDB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtExtNBDB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtNBDB.ForeColor = System.Drawing.Color.Black
        Me.txtExtNBDB.Location = New System.Drawing.Point(6, 21)
        Me.txtExtNBDB.Name = "txtExtNBDB"
        Me.txtExtNBDB.Size = New System.Drawing.Size(377, 20)
        Me.txtExtNBDB.TabIndex = 3
        Me.txtExtNBDB.Text = Global.WELDEFEN.My.MySettings.Default.NBExternalDB
        '
        'btnSetExtNBPath
        '
        Me.btnSetExtNBPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetExtNBPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetExtNBPath.ForeColor = System.Drawing.Color.Blue
        Me.btnSetExtNBPath.Image = CType(resources.GetObject("btnSetExtNBPath.Image"), System.Drawing.Image)
        Me.btnSetExtNBPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetExtNBPath.Location = New System.Drawing.Point(384, 19)
        Me.btnSetExtNBPath.Name = "btnSetExtNBPath"
        Me.btnSetExtNBPath.Size = New System.Drawing.Size(30, 23)
        Me.btnSetExtNBPath.TabIndex = 2
        Me.btnSetExtNBPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetExtNBPath.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.txtExtExpenseDB)
        Me.GroupBox16.Controls.Add(Me.btnSetExtExpDBPath)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox16.Location = New System.Drawing.Point(12, 213)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(420, 50)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "External Expense Database Path Setting"
        '
        'txtExtExpenseDB
        '
        Me.txtExtExpenseDB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "ExpExternalDB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtExtExpenseDB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtExpenseDB.ForeColor = System.Drawing.Color.Black
        Me.txtExtExpenseDB.Location = New System.Drawing.Point(6, 21)
        Me.txtExtExpenseDB.Name = "txtExtExpenseDB"
        Me.txtExtExpenseDB.Size = New System.Drawing.Size(377, 20)
        Me.txtExtExpenseDB.TabIndex = 3
        Me.txtExtExpenseDB.Text = Global.WELDEFEN.My.MySettings.Default.ExpExternalDB
        '
        'btnSetExtExpDBPath
        '
        Me.btnSetExtExpDBPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetExtExpDBPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetExtExpDBPath.ForeColor = System.Drawing.Color.Blue
        Me.btnSetExtExpDBPath.Image = CType(resources.GetObject("btnSetExtExpDBPath.Image"), System.Drawing.Image)
        Me.btnSetExtExpDBPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetExtExpDBPath.Location = New System.Drawing.Point(384, 19)
        Me.btnSetExtExpDBPath.Name = "btnSetExtExpDBPath"
        Me.btnSetExtExpDBPath.Size = New System.Drawing.Size(30, 23)
        Me.btnSetExtExpDBPath.TabIndex = 2
        Me.btnSetExtExpDBPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetExtExpDBPath.UseVisualStyleBackColor = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.txtExtLogDB)
        Me.GroupBox15.Controls.Add(Me.btnSetExtLogPath)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Location = New System.Drawing.Point(12, 265)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(420, 50)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "External Daily Log Database Path Setting"
        '
        'txtExtLogDB
        '
        Me.txtExtLogDB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "LogExternalDB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtExtLogDB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtLogDB.ForeColor = System.Drawing.Color.Black
        Me.txtExtLogDB.Location = New System.Drawing.Point(6, 19)
        Me.txtExtLogDB.Name = "txtExtLogDB"
        Me.txtExtLogDB.Size = New System.Drawing.Size(377, 20)
        Me.txtExtLogDB.TabIndex = 3
        Me.txtExtLogDB.Text = Global.WELDEFEN.My.MySettings.Default.LogExternalDB
        '
        'btnSetExtLogPath
        '
        Me.btnSetExtLogPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetExtLogPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetExtLogPath.ForeColor = System.Drawing.Color.Blue
        Me.btnSetExtLogPath.Image = CType(resources.GetObject("btnSetExtLogPath.Image"), System.Drawing.Image)
        Me.btnSetExtLogPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetExtLogPath.Location = New System.Drawing.Point(384, 19)
        Me.btnSetExtLogPath.Name = "btnSetExtLogPath"
        Me.btnSetExtLogPath.Size = New System.Drawing.Size(30, 23)
        Me.btnSetExtLogPath.TabIndex = 2
        Me.btnSetExtLogPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetExtLogPath.UseVisualStyleBackColor = False
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label31)
        Me.TabPage12.Controls.Add(Me.GroupBox19)
        Me.TabPage12.Controls.Add(Me.CheckBox3)
        Me.TabPage12.Location = New System.Drawing.Point(4, 80)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(445, 312)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Oracle Connection Info"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(21, 52)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(399, 76)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = resources.GetString("Label31.Text")
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.btnSaveOracleSettings)
        Me.GroupBox19.Controls.Add(Me.Label34)
        Me.GroupBox19.Controls.Add(Me.TextBox8)
        Me.GroupBox19.Controls.Add(Me.Label33)
        Me.GroupBox19.Controls.Add(Me.TextBox7)
        Me.GroupBox19.Controls.Add(Me.Label32)
        Me.GroupBox19.Controls.Add(Me.TextBox5)
        Me.GroupBox19.Controls.Add(Me.TextBox6)
        Me.GroupBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox19.Location = New System.Drawing.Point(18, 131)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(402, 153)
        Me.GroupBox19.TabIndex = 6
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Oracle Connection Info"
        '
        'btnSaveOracleSettings
        '
        Me.btnSaveOracleSettings.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSaveOracleSettings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveOracleSettings.ForeColor = System.Drawing.Color.Blue
        Me.btnSaveOracleSettings.Image = Global.WELDEFEN.My.Resources.Resources.saveHS
        Me.btnSaveOracleSettings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveOracleSettings.Location = New System.Drawing.Point(186, 112)
        Me.btnSaveOracleSettings.Name = "btnSaveOracleSettings"
        Me.btnSaveOracleSettings.Size = New System.Drawing.Size(199, 26)
        Me.btnSaveOracleSettings.TabIndex = 9
        Me.btnSaveOracleSettings.Text = "Save These Settings"
        Me.btnSaveOracleSettings.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(106, 79)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 15)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "Datasource"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "OrDsource", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(186, 79)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(199, 20)
        Me.TextBox8.TabIndex = 7
        Me.TextBox8.Text = Global.WELDEFEN.My.MySettings.Default.OrDsource
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(114, 55)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 15)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Password"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "OrPass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(186, 55)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox7.Size = New System.Drawing.Size(199, 20)
        Me.TextBox7.TabIndex = 5
        Me.TextBox7.Text = Global.WELDEFEN.My.MySettings.Default.OrPass
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(128, 31)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(49, 15)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "User ID"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "OrUserId", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(186, 31)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(199, 20)
        Me.TextBox5.TabIndex = 2
        Me.TextBox5.Text = Global.WELDEFEN.My.MySettings.Default.OrUserId
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WELDEFEN.My.MySettings.Default, "K9ConnString", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(334, 31)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(10, 18)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.Text = Global.WELDEFEN.My.MySettings.Default.K9ConnString
        Me.TextBox6.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Checked = Global.WELDEFEN.My.MySettings.Default.ShowOracleFunc
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.WELDEFEN.My.MySettings.Default, "ShowOracleFunc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Location = New System.Drawing.Point(301, 15)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(131, 46)
        Me.CheckBox3.TabIndex = 52
        Me.CheckBox3.Text = "Enable Oracle Export Functionality"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "This sets all necessary database paths tothe same directory as that of the CYDERIA " & _
                "2006 database. You must 'Browse' to select a database before thi will work. ")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'btnExitAgyInfo
        '
        Me.btnExitAgyInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExitAgyInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitAgyInfo.ForeColor = System.Drawing.Color.Black
        Me.btnExitAgyInfo.Image = Global.WELDEFEN.My.Resources.Resources.Close
        Me.btnExitAgyInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExitAgyInfo.Location = New System.Drawing.Point(390, 410)
        Me.btnExitAgyInfo.Name = "btnExitAgyInfo"
        Me.btnExitAgyInfo.Size = New System.Drawing.Size(75, 33)
        Me.btnExitAgyInfo.TabIndex = 1
        Me.btnExitAgyInfo.Text = "Close"
        Me.btnExitAgyInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExitAgyInfo.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(477, 461)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExitAgyInfo)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AgencyInfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agency Settings and Database options"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
