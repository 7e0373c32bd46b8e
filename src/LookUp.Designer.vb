<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LookUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LookUp))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lnkUsa = New System.Windows.Forms.LinkLabel
        Me.lnkMexico = New System.Windows.Forms.LinkLabel
        Me.lnkCanada = New System.Windows.Forms.LinkLabel
        Me.label3 = New System.Windows.Forms.Label
        Me.btnListMaint = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnAccept = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkUsa)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkMexico)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkCanada)
        Me.SplitContainer1.Panel1.Controls.Add(Me.label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnListMaint)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnCancel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnAccept)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(346, 310)
        Me.SplitContainer1.SplitterDistance = 90
        Me.SplitContainer1.TabIndex = 0
        '
        'lnkUsa
        '
        Me.lnkUsa.AutoSize = True
        Me.lnkUsa.Location = New System.Drawing.Point(139, 70)
        Me.lnkUsa.Name = "lnkUsa"
        Me.lnkUsa.Size = New System.Drawing.Size(29, 13)
        Me.lnkUsa.TabIndex = 7
        Me.lnkUsa.TabStop = True
        Me.lnkUsa.Text = "USA"
        Me.lnkUsa.Visible = False
        '
        'lnkMexico
        '
        Me.lnkMexico.AutoSize = True
        Me.lnkMexico.Location = New System.Drawing.Point(133, 57)
        Me.lnkMexico.Name = "lnkMexico"
        Me.lnkMexico.Size = New System.Drawing.Size(41, 13)
        Me.lnkMexico.TabIndex = 6
        Me.lnkMexico.TabStop = True
        Me.lnkMexico.Text = "Mexico"
        Me.lnkMexico.Visible = False
        '
        'lnkCanada
        '
        Me.lnkCanada.AutoSize = True
        Me.lnkCanada.Location = New System.Drawing.Point(131, 44)
        Me.lnkCanada.Name = "lnkCanada"
        Me.lnkCanada.Size = New System.Drawing.Size(44, 13)
        Me.lnkCanada.TabIndex = 5
        Me.lnkCanada.TabStop = True
        Me.lnkCanada.Text = "Canada"
        Me.lnkCanada.Visible = False
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(104, 25)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(234, 30)
        Me.label3.TabIndex = 4
        Me.label3.Text = "The selection list allows the user to select from user defined lists."
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnListMaint
        '
        Me.btnListMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListMaint.ForeColor = System.Drawing.Color.Blue
        Me.btnListMaint.Image = CType(resources.GetObject("btnListMaint.Image"), System.Drawing.Image)
        Me.btnListMaint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnListMaint.Location = New System.Drawing.Point(206, 57)
        Me.btnListMaint.Name = "btnListMaint"
        Me.btnListMaint.Size = New System.Drawing.Size(132, 23)
        Me.btnListMaint.TabIndex = 3
        Me.btnListMaint.Text = "Edit List Items"
        Me.btnListMaint.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(346, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Field Info"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Blue
        Me.btnCancel.Location = New System.Drawing.Point(12, 57)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAccept
        '
        Me.btnAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.ForeColor = System.Drawing.Color.Blue
        Me.btnAccept.Image = CType(resources.GetObject("btnAccept.Image"), System.Drawing.Image)
        Me.btnAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.Location = New System.Drawing.Point(12, 32)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(86, 23)
        Me.btnAccept.TabIndex = 0
        Me.btnAccept.Text = "Select"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 187)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(346, 29)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Double-click a list item or select an item and click the 'Select' button."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(343, 184)
        Me.ListBox1.TabIndex = 0
        '
        'LookUp
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(346, 310)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LookUp"
        Me.Text = "Selection List"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnListMaint As System.Windows.Forms.Button
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents lnkCanada As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMexico As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkUsa As System.Windows.Forms.LinkLabel
End Class
