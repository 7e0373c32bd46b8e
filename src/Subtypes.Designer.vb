<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Subtypes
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
        Me.K9ExpenseDataSet = New WELDEFEN.K9ExpenseDataSet()
        Me.TblSubTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSubTypesTableAdapter = New WELDEFEN.K9ExpenseDataSetTableAdapters.tblSubTypesTableAdapter()
        Me.TblSubTypesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSubTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSubTypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'TblSubTypesTableAdapter
        '
        Me.TblSubTypesTableAdapter.ClearBeforeFill = True
        '
        'TblSubTypesDataGridView
        '
        Me.TblSubTypesDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblSubTypesDataGridView.AutoGenerateColumns = False
        Me.TblSubTypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TblSubTypesDataGridView.DataSource = Me.TblSubTypesBindingSource
        Me.TblSubTypesDataGridView.Location = New System.Drawing.Point(12, 64)
        Me.TblSubTypesDataGridView.Name = "TblSubTypesDataGridView"
        Me.TblSubTypesDataGridView.Size = New System.Drawing.Size(458, 200)
        Me.TblSubTypesDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SUBTYPE_Type"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Subcategory"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SUBTYPE_Expl"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Explanation"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "SUBTYPE_Deductable"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Deductible"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SUBTYPE_ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SUBTYPE_ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SUBTYPE_ParentID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "SUBTYPE_ParentID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Image = My.Resources.Resources.Close1
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExit.Location = New System.Drawing.Point(323, 28)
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
        Me.Label1.Size = New System.Drawing.Size(300, 50)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Add, change or delete the subcategories of this category. Changes are saved when you click Save and Close."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 274)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(482, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "SUPERVISORY RIGHTS ENABLED"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Subtypes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(482, 297)
        Me.ControlBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subcategories"
        Me.TopMost = True
        Me.Controls.Add(Me.TblSubTypesDataGridView)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "Subtypes"
        CType(Me.K9ExpenseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSubTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSubTypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents K9ExpenseDataSet As WELDEFEN.K9ExpenseDataSet
    Friend WithEvents TblSubTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSubTypesTableAdapter As WELDEFEN.K9ExpenseDataSetTableAdapters.tblSubTypesTableAdapter
    Friend WithEvents TblSubTypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
