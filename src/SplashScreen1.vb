Imports System.Data.OleDb

''' <summary>
''' The login, and the program's main form (My.Application). On a first start it sets up the data
''' folder and the database paths. A right user name and password fill the session values in
''' AgyInfo and open K9Main; this form then hides until K9Main closes. Log Off shows it again
''' before K9Main closes; any other close of K9Main closes it too, which ends the program.
''' </summary>
Public Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'first start: the connection strings still hold "New", so create the data folder and point the paths at it
            If My.Settings.K9ConnString = "New" Then
                setDefaultDbPaths()
            End If
            fillUserList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the database path under the password box and lists the user names of that database.
    ''' </summary>
    Private Sub fillUserList()
        Try
            Me.lblDBPath.Text = My.Settings.DBPath
            Me.Acct_UsernameComboBox.Items.Clear()
            Me.Acct_PassTextBox.Clear()
            connectToDB()
            Dim cmd As New OleDbCommand("SELECT Acct_Username FROM handlerinfo ORDER BY Acct_Username", K9Connection)
            Dim reader As OleDbDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                Me.Acct_UsernameComboBox.Items.Add(reader("Acct_Username").ToString)
            Loop
            reader.Close()
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Try
            connectToDB()
            Dim cmd As New OleDbCommand("SELECT Handler_Info, Acct_Level, Handler_DefaultK9 FROM handlerinfo WHERE Acct_Username = ? AND Acct_Pass = ?", K9Connection)
            cmd.Parameters.AddWithValue("?", Me.Acct_UsernameComboBox.Text)
            cmd.Parameters.AddWithValue("?", Me.Acct_PassTextBox.Text)
            Dim reader As OleDbDataReader = cmd.ExecuteReader()
            If Not reader.Read() Then
                reader.Close()
                K9Connection.Close()
                MessageBox.Show("The user name or password is not correct. Please try again.", "**Login Failed**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Acct_PassTextBox.Clear()
                Me.Acct_PassTextBox.Focus()
                Exit Sub
            End If
            'the user's session values
            AgyInfo(0) = Me.Acct_PassTextBox.Text
            AgyInfo(2) = Me.Acct_UsernameComboBox.Text
            AgyInfo(3) = reader("Handler_Info").ToString
            AgyInfo(4) = reader("Acct_Level").ToString
            AgyInfo(5) = reader("Handler_DefaultK9").ToString
            reader.Close()
            'the agency's: name, licence level, times used, subscription end, and which screens level-1 users may open
            cmd = New OleDbCommand("SELECT AGY_AgencyName, AGY_Registered, AGY_Uses, AGY_TempRegDate, AGY_Pref1, AGY_Pref2, AGY_Pref3 FROM AgencyInfo", K9Connection)
            reader = cmd.ExecuteReader()
            If reader.Read() Then
                AgyInfo(1) = reader("AGY_AgencyName").ToString
                AgyInfo(7) = reader("AGY_Registered").ToString
                AgyInfo(15) = CStr(Val(reader("AGY_Uses").ToString) + 1)
                AgyInfo(17) = reader("AGY_TempRegDate").ToString
                'Agency Information's "Restrict access" boxes, beside the agency, aids and K-9 labels in that order
                My.Settings.BlockAgencyLevel1 = (reader("AGY_Pref1").ToString = "Yes")
                My.Settings.blockAidManAccess = (reader("AGY_Pref2").ToString = "Yes")
                My.Settings.blockK9InfoAccess = (reader("AGY_Pref3").ToString = "Yes")
            End If
            reader.Close()
            'count this use and stamp the user's last login
            cmd = New OleDbCommand("UPDATE AgencyInfo SET AGY_Uses = ?", K9Connection)
            cmd.Parameters.AddWithValue("?", Val(AgyInfo(15)))
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("UPDATE handlerinfo SET Handler_LastLog = ? WHERE Acct_Username = ?", K9Connection)
            cmd.Parameters.AddWithValue("?", Date.Today)
            cmd.Parameters.AddWithValue("?", AgyInfo(2))
            cmd.ExecuteNonQuery()
            K9Connection.Close()
            AgyInfo(16) = Date.Today.ToShortDateString
            'export databases of the Record Maintenance menus
            AgyInfo(11) = My.Settings.K9ExternalDB
            AgyInfo(13) = My.Settings.ExpExternalDB
            AgyInfo(14) = My.Settings.LogExternalDB

            My.Forms.K9Main.lblStatusUser.Text = "User: " & AgyInfo(3)
            AddHandler My.Forms.K9Main.FormClosed, AddressOf K9Main_FormClosed
            My.Forms.K9Main.Show()
            Me.Hide()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            'Log Off shows this form before K9Main closes; otherwise the program ends here
            If Me.Visible Then
                fillUserList()
                Me.Acct_PassTextBox.Focus()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lnkSelectDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSelectDB.LinkClicked
        Try
            'AgencyInfo opens on its database path tab when Gpass is "DB"
            Gpass = "DB"
            Dim myForm As New AgencyInfo
            myForm.ShowDialog()
            fillUserList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class
