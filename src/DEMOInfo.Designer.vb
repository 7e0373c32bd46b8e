<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DEMOInfo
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
        Me.txtDemoInfo = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(460, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CYDERIA 2006 - DEMO VERSION"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDemoInfo
        '
        Me.txtDemoInfo.BackColor = System.Drawing.Color.White
        Me.txtDemoInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDemoInfo.Location = New System.Drawing.Point(12, 40)
        Me.txtDemoInfo.Multiline = True
        Me.txtDemoInfo.Name = "txtDemoInfo"
        Me.txtDemoInfo.ReadOnly = True
        Me.txtDemoInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDemoInfo.Size = New System.Drawing.Size(460, 250)
        Me.txtDemoInfo.TabIndex = 1
        Me.txtDemoInfo.TabStop = False
        Me.txtDemoInfo.Text = "This copy of CYDERIA 2006 has not been registered and runs in DEMO mode. Every form can be tried, but DEMO mode limits the number of entries that can be made:" & vbCrLf & vbCrLf & _
            "- Usage reports: 20 entries" & vbCrLf & _
            "- Training records: 20 entries" & vbCrLf & _
            "- Daily Log: 20 entries" & vbCrLf & _
            "- Expense Ledger: 15 entries" & vbCrLf & _
            "- Medical reports: 5 treatment entries" & vbCrLf & _
            "- Certifications and Resume: 5 entries each" & vbCrLf & _
            "- Contacts and BOLO: 1000 entries each" & vbCrLf & _
            "- Selection Lists become read only after the software has been started 50 times." & vbCrLf & vbCrLf & _
            "To register, obtain your agency's registration codes from your software vendor. Then open 'Tools/Settings/Agency Information', go to the 'Registration Information' tab, enter your agency name and the codes exactly as given and click 'Submit Registration'. Registration removes the DEMO limits for every user of the database."
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(397, 300)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'DEMOInfo
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(484, 335)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDemoInfo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DEMOInfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYDERIA 2006 DEMO Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDemoInfo As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
