Imports System.Data.OleDb
Imports System.IO

Partial Public Class AgencyInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A refused registration code: the copy stays unregistered, and after five refused
    ''' attempts the program ends, as a wrong subscriber number does.
    ''' </summary>
    Private Sub regFailure()
        MessageBox.Show("The registration information provided is not valid. Please check the name and the key codes and try again." + ControlChars.Lf + ControlChars.Cr + "If you continue to have problems, contact us at support@vendor.example for help!", "REGISTRATION ERROR!", MessageBoxButtons.OK)
        AgyInfo(7) = "NO"
        AgyInfo(1) = "UNREGISTERED"
        AGY_AgencyNameTextBox.Text = "UNREGISTERED"
        AGY_RegisteredTextBox.Text = "NO"
        RegAttempts = RegAttempts + 1
        If RegAttempts >= 5 Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Copies the selection lists of the database at oldDBPath into the database now in use
    ''' (My.Settings.DBPath), so a new trainee database starts with the same choices.
    ''' </summary>
    Private Sub TrainerDefaultLists(ByVal oldDBPath As String)
        Dim lists() As String = {"weather", "usagetypes", "usagefindtypes", "Unittable", "treatmenttypes", "trainingtypes", "teamtypes", _
                                 "sessiontype", "hideloc", "groundcond", "districts", "certtypes", "aidtypes", "aggressacts", "activitycodes"}
        Dim oldConn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & oldDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Try
            oldConn.Open()
            For Each list As String In lists
                Dim cmd As New OleDbCommand("INSERT INTO [;DATABASE=" & My.Settings.DBPath & ";PWD=YOUR_DB_PASSWORD]." & list & " SELECT * FROM " & list, oldConn)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oldConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A folder the code names on drive C:. Where paths are not Windows paths it is the same folder
    ''' under the user's home, as My.Settings does for its drive-letter defaults.
    ''' </summary>
    Private Shared Function localFolder(ByVal folder As String) As String
        If Path.DirectorySeparatorChar = "\"c Then Return folder
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), folder.Substring(3).Replace("\"c, Path.DirectorySeparatorChar))
    End Function

    ''' <summary>
    ''' The check boxes are bound to settings; each change is written to its setting and saved.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged
        Try
            For Each settingBinding As Binding In CType(sender, CheckBox).DataBindings
                settingBinding.WriteValue()
            Next
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' "Double-click to enable Path field": the label, or a double-click on the path field beside
    ''' it, unlocks that field, as a double-click on the backup path does.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click, Label36.Click, Label37.Click, Label38.Click, DbPath.DoubleClick, txtNbPath.DoubleClick, TextBox1.DoubleClick, TextBox3.DoubleClick
        Try
            For Each pathField As TextBox In New TextBox() {DbPath, txtNbPath, TextBox1, TextBox3}
                If pathField.Parent Is CType(sender, Control).Parent Then pathField.ReadOnly = False
            Next
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCompactNameBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompactNameBase.Click
        Try
            'compact the LE NameBase database file
            compactSelDB(My.Settings.NBConnStr, My.Settings.NbDbPath)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPicBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicBrowse.Click
        Try
            If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.txtPicPath.Text = Me.FolderBrowserDialog1.SelectedPath()
                My.Settings.PicturePath = Me.FolderBrowserDialog1.SelectedPath()
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.txtPicPath.Text = My.Settings.defaultDataRoot & "\Pictures"
            My.Settings.PicturePath = Me.txtPicPath.Text
            My.Settings.Save()
            MessageBox.Show("Picture path has been set to the default picture folder.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnRootDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRootDir.Click
        Try
            If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.TextBox9.Text = Me.FolderBrowserDialog1.SelectedPath()
                My.Settings.defaultDataRoot = Me.FolderBrowserDialog1.SelectedPath()
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnResetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetDefault.Click
        Try
            Me.TextBox9.Text = localFolder("C:\SYVITIX Data")
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSaveOracleSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveOracleSettings.Click
        Try
            My.Settings.Save()
            MessageBox.Show("The Oracle connection settings have been saved.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each Browse button puts the picked file into the path box of its own group.
    ''' </summary>
    Private Sub btnSetExtK9Path_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetExtK9Path.Click, btnSetExtNBPath.Click, btnSetExtExpDBPath.Click, btnSetExtLogPath.Click
        Try
            OpenFileDialog1.Title = "Select the Home database to export records to"
            OpenFileDialog1.DefaultExt = "mdb"
            OpenFileDialog1.Filter = "mdb files (*.mdb)|*.mdb|All files (*.*)|*.*"
            OpenFileDialog1.InitialDirectory = My.Settings.defaultDataRoot
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                For Each pathBox As Control In CType(sender, Control).Parent.Controls
                    If TypeOf pathBox Is TextBox Then pathBox.Text = OpenFileDialog1.FileName
                Next
                txtExtK9DB_Leave(sender, e)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' With "Set all database paths to this directory" checked, a new Home CYDERIA 2006 database
    ''' also sets the other Home databases to the same folder. The export screens read the paths
    ''' from AgyInfo, set here as a path box is left or its Browse button fills it.
    ''' </summary>
    Private Sub txtExtK9DB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExtK9DB.Leave, txtExtNBDB.Leave, txtExtExpenseDB.Leave, txtExtLogDB.Leave
        Try
            If CheckBox2.Checked And (sender Is txtExtK9DB Or sender Is btnSetExtK9Path) And txtExtK9DB.Text <> "" Then
                Dim DpFolder As String = My.Computer.FileSystem.GetFileInfo(txtExtK9DB.Text).DirectoryName
                txtExtNBDB.Text = DpFolder & "\NameBase.mdb"
                txtExtExpenseDB.Text = DpFolder & "\K9Expense.mdb"
                txtExtLogDB.Text = DpFolder & "\DailyLog.mdb"
            End If
            AgyInfo(11) = My.Settings.K9ExternalDB
            AgyInfo(13) = My.Settings.ExpExternalDB
            AgyInfo(14) = My.Settings.LogExternalDB
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
