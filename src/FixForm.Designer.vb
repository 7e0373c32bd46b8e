<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FixForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnUnlock = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBolo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This form has been implemented to repair specific issues that not every user is e" & _
            "xperiencing. These fixes are locked and are to be used at the direction of suppo" & _
            "rt personnel only."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(372, 13)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        '
        'btnUnlock
        '
        Me.btnUnlock.Location = New System.Drawing.Point(372, 39)
        Me.btnUnlock.Name = "btnUnlock"
        Me.btnUnlock.Size = New System.Drawing.Size(100, 23)
        Me.btnUnlock.TabIndex = 3
        Me.btnUnlock.Text = "Unlock"
        Me.btnUnlock.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Create missing Bolo fields"
        '
        'btnBolo
        '
        Me.btnBolo.Enabled = False
        Me.btnBolo.Location = New System.Drawing.Point(147, 86)
        Me.btnBolo.Name = "btnBolo"
        Me.btnBolo.Size = New System.Drawing.Size(100, 23)
        Me.btnBolo.TabIndex = 5
        Me.btnBolo.Text = "Repair Now!"
        Me.btnBolo.UseVisualStyleBackColor = True
        '
        'FixForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 121)
        Me.Controls.Add(Me.btnBolo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnUnlock)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FixForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Fix Form"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnUnlock As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnBolo As System.Windows.Forms.Button
End Class
