<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VariousNumbers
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
        Dim VarNums_NumberLabel As System.Windows.Forms.Label
        Dim VarNums_TypeLabel As System.Windows.Forms.Label
        Dim TblID_PNLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VariousNumbers))
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.TblVarNumsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblVarNumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNameBase = New WELDEFEN.DsNameBase
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnClose = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.btnNew = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblVarNumsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.TblVarNumsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VarNums_IDTextBox = New System.Windows.Forms.TextBox
        Me.VarNums_NumberTextBox = New System.Windows.Forms.TextBox
        Me.VarNums_TypeComboBox = New System.Windows.Forms.ComboBox
        Me.Main_IDTextBox = New System.Windows.Forms.TextBox
        Me.TblVarNumsTableAdapter = New WELDEFEN.DsNameBaseTableAdapters.tblVarNumsTableAdapter
        Me.MainFromNames = New System.Windows.Forms.TextBox
        VarNums_NumberLabel = New System.Windows.Forms.Label
        VarNums_TypeLabel = New System.Windows.Forms.Label
        TblID_PNLabel1 = New System.Windows.Forms.Label
        CType(Me.TblVarNumsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblVarNumsBindingNavigator.SuspendLayout()
        CType(Me.TblVarNumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNameBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVarNumsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VarNums_NumberLabel
        '
        VarNums_NumberLabel.AutoSize = True
        VarNums_NumberLabel.Location = New System.Drawing.Point(176, 65)
        VarNums_NumberLabel.Name = "VarNums_NumberLabel"
        VarNums_NumberLabel.Size = New System.Drawing.Size(44, 14)
        VarNums_NumberLabel.TabIndex = 4
        VarNums_NumberLabel.Text = "Number"
        '
        'VarNums_TypeLabel
        '
        VarNums_TypeLabel.AutoSize = True
        VarNums_TypeLabel.Location = New System.Drawing.Point(177, 39)
        VarNums_TypeLabel.Name = "VarNums_TypeLabel"
        VarNums_TypeLabel.Size = New System.Drawing.Size(43, 14)
        VarNums_TypeLabel.TabIndex = 6
        VarNums_TypeLabel.Text = "ID Type"
        '
        'TblID_PNLabel1
        '
        TblID_PNLabel1.ForeColor = System.Drawing.Color.Blue
        TblID_PNLabel1.Location = New System.Drawing.Point(9, 49)
        TblID_PNLabel1.Name = "Label1"
        TblID_PNLabel1.Size = New System.Drawing.Size(162, 16)
        TblID_PNLabel1.TabIndex = 11
        TblID_PNLabel1.Text = "Enter various ID numbers here."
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
        'TblVarNumsBindingNavigator
        '
        Me.TblVarNumsBindingNavigator.AddNewItem = Nothing
        Me.TblVarNumsBindingNavigator.BindingSource = Me.TblVarNumsBindingSource
        Me.TblVarNumsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblVarNumsBindingNavigator.DeleteItem = Nothing
        Me.TblVarNumsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.BindingNavigatorSeparator1, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.btnNew, Me.BindingNavigatorSeparator2, Me.TblVarNumsBindingNavigatorSaveItem, Me.BindingNavigatorSeparator, Me.ToolStripButton1})
        Me.TblVarNumsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblVarNumsBindingNavigator.MoveFirstItem = Nothing
        Me.TblVarNumsBindingNavigator.MoveLastItem = Nothing
        Me.TblVarNumsBindingNavigator.MoveNextItem = Nothing
        Me.TblVarNumsBindingNavigator.MovePreviousItem = Nothing
        Me.TblVarNumsBindingNavigator.Name = "TblVarNumsBindingNavigator"
        Me.TblVarNumsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblVarNumsBindingNavigator.Size = New System.Drawing.Size(377, 25)
        Me.TblVarNumsBindingNavigator.TabIndex = 0
        Me.TblVarNumsBindingNavigator.Text = "BindingNavigator1"
        '
        'TblVarNumsBindingSource
        '
        Me.TblVarNumsBindingSource.DataMember = "tblVarNums"
        Me.TblVarNumsBindingSource.DataSource = Me.DsNameBase
        '
        'DsNameBase
        '
        Me.DsNameBase.DataSetName = "DsNameBase"
        Me.DsNameBase.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'btnClose
        '
        Me.btnClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Image = Global.WELDEFEN.My.Resources.Resources.Close
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(60, 22)
        Me.btnClose.Text = "Clos&e"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'btnNew
        '
        Me.btnNew.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.Blue
        Me.btnNew.Image = Global.WELDEFEN.My.Resources.Resources.AddRec2
        Me.btnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(52, 22)
        Me.btnNew.Text = "New"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblVarNumsBindingNavigatorSaveItem
        '
        Me.TblVarNumsBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblVarNumsBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.TblVarNumsBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblVarNumsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblVarNumsBindingNavigatorSaveItem.Name = "TblVarNumsBindingNavigatorSaveItem"
        Me.TblVarNumsBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.TblVarNumsBindingNavigatorSaveItem.Text = "Save"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripButton1.Image = Global.WELDEFEN.My.Resources.Resources.DeleteHS
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripButton1.Text = "Delete"
        '
        'TblVarNumsDataGridView
        '
        Me.TblVarNumsDataGridView.AutoGenerateColumns = False
        Me.TblVarNumsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4})
        Me.TblVarNumsDataGridView.DataSource = Me.TblVarNumsBindingSource
        Me.TblVarNumsDataGridView.Location = New System.Drawing.Point(12, 98)
        Me.TblVarNumsDataGridView.Name = "TblVarNumsDataGridView"
        Me.TblVarNumsDataGridView.Size = New System.Drawing.Size(353, 130)
        Me.TblVarNumsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VarNums_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "VarNums_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VarNums_Type"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Number Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VarNums_Number"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Main_ID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Main_ID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'VarNums_IDTextBox
        '
        Me.VarNums_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVarNumsBindingSource, "VarNums_ID", True))
        Me.VarNums_IDTextBox.Location = New System.Drawing.Point(227, 36)
        Me.VarNums_IDTextBox.Name = "VarNums_IDTextBox"
        Me.VarNums_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.VarNums_IDTextBox.TabIndex = 3
        '
        'VarNums_NumberTextBox
        '
        Me.VarNums_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVarNumsBindingSource, "VarNums_Number", True))
        Me.VarNums_NumberTextBox.Location = New System.Drawing.Point(226, 62)
        Me.VarNums_NumberTextBox.Name = "VarNums_NumberTextBox"
        Me.VarNums_NumberTextBox.Size = New System.Drawing.Size(131, 20)
        Me.VarNums_NumberTextBox.TabIndex = 5
        '
        'VarNums_TypeComboBox
        '
        Me.VarNums_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVarNumsBindingSource, "VarNums_Type", True))
        Me.VarNums_TypeComboBox.FormattingEnabled = True
        Me.VarNums_TypeComboBox.Items.AddRange(New Object() {"State & DL #", "Juvenile #", "FBI #", "State & State ID #", "Other #"})
        Me.VarNums_TypeComboBox.Location = New System.Drawing.Point(226, 34)
        Me.VarNums_TypeComboBox.Name = "VarNums_TypeComboBox"
        Me.VarNums_TypeComboBox.Size = New System.Drawing.Size(131, 22)
        Me.VarNums_TypeComboBox.TabIndex = 7
        '
        'Main_IDTextBox
        '
        Me.Main_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblVarNumsBindingSource, "Main_ID", True))
        Me.Main_IDTextBox.Location = New System.Drawing.Point(243, 36)
        Me.Main_IDTextBox.Name = "Main_IDTextBox"
        Me.Main_IDTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Main_IDTextBox.TabIndex = 9
        '
        'TblVarNumsTableAdapter
        '
        Me.TblVarNumsTableAdapter.ClearBeforeFill = True
        '
        'MainFromNames
        '
        Me.MainFromNames.Location = New System.Drawing.Point(277, 36)
        Me.MainFromNames.Name = "MainFromNames"
        Me.MainFromNames.Size = New System.Drawing.Size(10, 20)
        Me.MainFromNames.TabIndex = 10
        '
        'VariousNumbers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(377, 240)
        Me.ControlBox = False
        Me.Controls.Add(TblID_PNLabel1)
        Me.Controls.Add(Me.VarNums_TypeComboBox)
        Me.Controls.Add(Me.MainFromNames)
        Me.Controls.Add(Me.Main_IDTextBox)
        Me.Controls.Add(VarNums_TypeLabel)
        Me.Controls.Add(VarNums_NumberLabel)
        Me.Controls.Add(Me.VarNums_NumberTextBox)
        Me.Controls.Add(Me.VarNums_IDTextBox)
        Me.Controls.Add(Me.TblVarNumsDataGridView)
        Me.Controls.Add(Me.TblVarNumsBindingNavigator)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VariousNumbers"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Various ID #'s"
        CType(Me.TblVarNumsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblVarNumsBindingNavigator.ResumeLayout(False)
        Me.TblVarNumsBindingNavigator.PerformLayout()
        CType(Me.TblVarNumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNameBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVarNumsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents DsNameBase As WELDEFEN.DsNameBase
    Friend WithEvents TblVarNumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVarNumsTableAdapter As WELDEFEN.DsNameBaseTableAdapters.tblVarNumsTableAdapter
    Friend WithEvents TblVarNumsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblVarNumsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblVarNumsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VarNums_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VarNums_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VarNums_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Main_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MainFromNames As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
End Class
