<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Acct_UsernameComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Acct_PassTextBox = New System.Windows.Forms.TextBox()
        Me.lblDBPath = New System.Windows.Forms.Label()
        Me.lnkSelectDB = New System.Windows.Forms.LinkLabel()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(360, 30)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "CYDERIA 2006 Software Suite"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(30, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "User name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Acct_UsernameComboBox
        '
        Me.Acct_UsernameComboBox.FormattingEnabled = True
        Me.Acct_UsernameComboBox.Location = New System.Drawing.Point(116, 55)
        Me.Acct_UsernameComboBox.Name = "Acct_UsernameComboBox"
        Me.Acct_UsernameComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Acct_UsernameComboBox.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(30, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Password"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Acct_PassTextBox
        '
        Me.Acct_PassTextBox.Location = New System.Drawing.Point(116, 85)
        Me.Acct_PassTextBox.Name = "Acct_PassTextBox"
        Me.Acct_PassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Acct_PassTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Acct_PassTextBox.TabIndex = 4
        '
        'lblDBPath
        '
        Me.lblDBPath.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDBPath.ForeColor = System.Drawing.Color.White
        Me.lblDBPath.Location = New System.Drawing.Point(12, 112)
        Me.lblDBPath.Name = "lblDBPath"
        Me.lblDBPath.Size = New System.Drawing.Size(360, 28)
        Me.lblDBPath.TabIndex = 5
        Me.lblDBPath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnkSelectDB
        '
        Me.lnkSelectDB.AutoSize = True
        Me.lnkSelectDB.LinkColor = System.Drawing.Color.White
        Me.lnkSelectDB.Location = New System.Drawing.Point(12, 150)
        Me.lnkSelectDB.Name = "lnkSelectDB"
        Me.lnkSelectDB.Size = New System.Drawing.Size(86, 13)
        Me.lnkSelectDB.TabIndex = 8
        Me.lnkSelectDB.TabStop = True
        Me.lnkSelectDB.Text = "Select Database"
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(216, 145)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(75, 25)
        Me.btnLogin.TabIndex = 6
        Me.btnLogin.Text = "Login"
        Me.btnLogin.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(297, 145)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 25)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'SplashScreen1
        '
        Me.AcceptButton = Me.btnLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(384, 181)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Acct_UsernameComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Acct_PassTextBox)
        Me.Controls.Add(Me.lblDBPath)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lnkSelectDB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYDERIA 2006 Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Acct_UsernameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Acct_PassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblDBPath As System.Windows.Forms.Label
    Friend WithEvents lnkSelectDB As System.Windows.Forms.LinkLabel
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
