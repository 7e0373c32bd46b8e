<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CityLookup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CityLookup))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnInsertZipInfo = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnViewAll = New System.Windows.Forms.Button
        Me.txtCitySelect = New System.Windows.Forms.TextBox
        Me.ZIPCODESDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZIPCODESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZipbaseDataSet = New WELDEFEN.zipbaseDataSet
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.ZIPCODESTableAdapter = New WELDEFEN.zipbaseDataSetTableAdapters.ZIPCODESTableAdapter
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ZIPCODESDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZIPCODESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZipbaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnCancel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnInsertZipInfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.ZIPCODESDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(593, 423)
        Me.SplitContainer1.SplitterDistance = 174
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.Location = New System.Drawing.Point(389, 95)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(165, 41)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnInsertZipInfo
        '
        Me.btnInsertZipInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsertZipInfo.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnInsertZipInfo.Image = CType(resources.GetObject("btnInsertZipInfo.Image"), System.Drawing.Image)
        Me.btnInsertZipInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsertZipInfo.Location = New System.Drawing.Point(389, 47)
        Me.btnInsertZipInfo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnInsertZipInfo.Name = "btnInsertZipInfo"
        Me.btnInsertZipInfo.Size = New System.Drawing.Size(165, 41)
        Me.btnInsertZipInfo.TabIndex = 4
        Me.btnInsertZipInfo.Text = "Insert City Info"
        Me.btnInsertZipInfo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnViewAll)
        Me.GroupBox1.Controls.Add(Me.txtCitySelect)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(23, 32)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(315, 110)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Enter City Name to fill Information list"
        '
        'btnViewAll
        '
        Me.btnViewAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewAll.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnViewAll.Location = New System.Drawing.Point(17, 62)
        Me.btnViewAll.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnViewAll.Name = "btnViewAll"
        Me.btnViewAll.Size = New System.Drawing.Size(272, 41)
        Me.btnViewAll.TabIndex = 4
        Me.btnViewAll.Text = "Show All Zip Listings"
        Me.btnViewAll.UseVisualStyleBackColor = True
        '
        'txtCitySelect
        '
        Me.txtCitySelect.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCitySelect.ForeColor = System.Drawing.Color.RoyalBlue
        Me.txtCitySelect.Location = New System.Drawing.Point(17, 23)
        Me.txtCitySelect.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCitySelect.Name = "txtCitySelect"
        Me.txtCitySelect.Size = New System.Drawing.Size(271, 30)
        Me.txtCitySelect.TabIndex = 0
        '
        'ZIPCODESDataGridView
        '
        Me.ZIPCODESDataGridView.AutoGenerateColumns = False
        Me.ZIPCODESDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4})
        Me.ZIPCODESDataGridView.DataSource = Me.ZIPCODESBindingSource
        Me.ZIPCODESDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZIPCODESDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ZIPCODESDataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ZIPCODESDataGridView.Name = "ZIPCODESDataGridView"
        Me.ZIPCODESDataGridView.RowTemplate.Height = 24
        Me.ZIPCODESDataGridView.Size = New System.Drawing.Size(593, 244)
        Me.ZIPCODESDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CITY"
        Me.DataGridViewTextBoxColumn2.HeaderText = "City"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "STATE"
        Me.DataGridViewTextBoxColumn3.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "State"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ZIP"
        Me.DataGridViewTextBoxColumn1.FillWeight = 65.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "COUNTY"
        Me.DataGridViewTextBoxColumn4.HeaderText = "County"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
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
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.SteelBlue
        Me.ColorWithAlpha1.Parent = Nothing
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = 255
        Me.ColorWithAlpha2.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha2.Parent = Nothing
        '
        'ZIPCODESTableAdapter
        '
        Me.ZIPCODESTableAdapter.ClearBeforeFill = True
        '
        'CityLookup
        '
        Me.AcceptButton = Me.btnInsertZipInfo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(593, 423)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "CityLookup"
        Me.Text = "City Information Lookup"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ZIPCODESDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZIPCODESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZipbaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ZipbaseDataSet As WELDEFEN.zipbaseDataSet
    Friend WithEvents ZIPCODESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZIPCODESTableAdapter As WELDEFEN.zipbaseDataSetTableAdapters.ZIPCODESTableAdapter
    Friend WithEvents ZIPCODESDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnViewAll As System.Windows.Forms.Button
    Friend WithEvents txtCitySelect As System.Windows.Forms.TextBox
    Friend WithEvents btnInsertZipInfo As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
