' Handlers on the agency form reset stored database paths, compact databases, rebuild the default
' data folder from bundled copies, back up database files and clear the registration. Most
' handlers read or write My.Settings, and those that change settings call My.Settings.Save so the
' change outlives the session. Every handler catches its own exceptions and shows them in a
' message box instead of passing them on. Restore and backup write fixed file names into folders
' taken from settings, so the paths stored in LogPath, DBPath, NbDbPath and K9ExpensePath decide
' what gets backed up. Clearing the registration sets AgyInfo(7) to "NO" before calling hideIt,
' which picks the visible controls from that value.
Imports System.IO

Partial Public Class AgencyInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the log connection string and LogPath from the same defaultDataRoot so both point
    ''' at one file; a root of C:\Data gives LogPath C:\Data\DailyLog.mdb and a Data Source of the
    ''' same file.
    ''' </summary>
    Private Sub btnResetLogPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetLogPath.Click
        Dim defaultRootPath As String
        defaultRootPath = My.Settings.defaultDataRoot
        Try
            My.Settings.LogConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + defaultRootPath + "\DailyLog.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            My.Settings.LogPath = defaultRootPath + "\DailyLog.mdb"
            ' Without Save the new path would last only until the application closes.
            My.Settings.Save()
            MessageBox.Show("Database path has been set to the default database.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Only the zip connection string is rebuilt here; no separate zip path setting is written,
    ''' unlike the log reset above.
    ''' </summary>
    Private Sub btnResetZipPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetZipPath.Click
        Dim defaultRootPath As String
        defaultRootPath = My.Settings.defaultDataRoot
        Try
            My.Settings.ZipConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + defaultRootPath + "\zipbase.mdb;"
            My.Settings.Save()
            MessageBox.Show("The Zip Code Database path has been set to the default database path.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the settings-stored connection string and file path for the K9 database to
    ''' compactSelDB; any exception it raises is shown by the handler below.
    ''' </summary>
    Private Sub btnCompactK9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompactK9.Click
        Dim compactConnString, compactK9Path As String
        Try
            compactConnString = My.Settings.K9ConnString
            compactK9Path = My.Settings.DBPath
            'Compact the K9 database file
            compactSelDB(compactConnString, compactK9Path)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the K9 compact, but both values come from the log settings, so a log path
    ''' reset above changes what this compacts.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim compactConnString, compactK9Path As String
        Try
            compactConnString = My.Settings.LogConnString
            compactK9Path = My.Settings.LogPath
            'compact the CYDERIA Log database file
            compactSelDB(compactConnString, compactK9Path)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Wipes the data root and refills it with bundled databases, then adds the Updater folder with
    ''' its files; the confirmation defaults to No (Button2), so pressing Enter cancels.
    ''' </summary>
    Private Sub btnRestoreDBs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreDBs.Click
        Dim defaultRootPath, mdeFolderPath As String
        ' The Updater folder sits inside the data root, so the recursive delete below removes it
        ' and it must be created again afterwards.
        mdeFolderPath = My.Settings.defaultDataRoot + "\Updater"
        defaultRootPath = My.Settings.defaultDataRoot
        Try
            Dim yesno As DialogResult
            yesno = MessageBox.Show("Are you sure you want overwrite your default databases with blank databases? This will delete the entire " + defaultRootPath + " directory. Any overwritten databases will not be recoverable!", "**DATABASE OVERWRITE WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If yesno = System.Windows.Forms.DialogResult.Yes Then
                'Delete all folders/files in the default data directory
                If Directory.Exists(defaultRootPath) Then
                    ' The True argument deletes every file and subfolder, not just the databases
                    ' this handler copies back.
                    Directory.Delete(defaultRootPath, True)
                End If

                'Recreate the default data directory
                If Not Directory.Exists(defaultRootPath) Then
                    Directory.CreateDirectory(defaultRootPath)
                End If

                'Recreate the MDE Folder if it doesn't exist
                If Not Directory.Exists(mdeFolderPath) Then
                    Directory.CreateDirectory(mdeFolderPath)
                End If


                'If WELDEFEN is network deployed then copy the needed files from the deployment data directory
                If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then

                    File.Copy((System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\DailyLog.mdb"), (defaultRootPath + "\DailyLog.mdb"), True)
                    File.Copy((System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\WELDEFEN.mdb"), (defaultRootPath + "\WELDEFEN.mdb"), True)
                    File.Copy((System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\NameBase.mdb"), (defaultRootPath + "\NameBase.mdb"), True)
                    File.Copy((System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\zipbase.mdb"), (defaultRootPath + "\zipbase.mdb"), True)
                    ' The blank template is saved into the Updater folder as WELDEFEN.mdb, not
                    ' into the data root.
                    File.Copy((System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\BlankWELDEFEN.mdb"), (mdeFolderPath + "\WELDEFEN.mdb"), True)
                    File.Copy((System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\K9Expense.mdb"), (defaultRootPath + "\K9Expense.mdb"), True)
                Else
                    'WELDEFEN is running from the hard drive, so copy the needed files from the root directory
                    File.Copy((Application.StartupPath + "\DailyLog.mdb"), (defaultRootPath + "\DailyLog.mdb"), True)
                    File.Copy((Application.StartupPath + "\WELDEFEN.mdb"), (defaultRootPath + "\WELDEFEN.mdb"), True)
                    File.Copy((Application.StartupPath + "\NameBase.mdb"), (defaultRootPath + "\NameBase.mdb"), True)
                    File.Copy((Application.StartupPath + "\zipbase.mdb"), (defaultRootPath + "\zipbase.mdb"), True)
                    File.Copy((Application.StartupPath + "\BlankWELDEFEN.mdb"), (mdeFolderPath + "\WELDEFEN.mdb"), True)
                    File.Copy((Application.StartupPath + "\K9Expense.mdb"), (defaultRootPath + "\K9Expense.mdb"), True)


                End If

                'Copy the updater and the instruction file to the MDE folder
                File.Copy((Application.StartupPath + "\Updater.mde"), (mdeFolderPath + "\Updater.mde"), True)
                ' Both updater files are always taken from the startup folder, whichever branch
                ' supplied the databases.
                File.Copy((Application.StartupPath + "\UPDATER INTRUCTIONS.doc"), (mdeFolderPath + "\UPDATER INTRUCTIONS.doc"), True)
                MessageBox.Show("All databases used by CYDERIA 2006 have now been copied to " + My.Settings.defaultDataRoot + ". Any existing databases in this directory have been overwritten.", "CYDERIA 2006 Database Path information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Overwrite aborted! No action taken.", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' A failing copy skips every copy after it, so the root can be left partly refilled
            ' when this message appears.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Puts the localFolder result in the path box, saves settings and backs up at once;
    ''' CreateDBbbackupFile takes its target from My.Settings.BackupPath, not from this text box.
    ''' </summary>
    Private Sub btnResetBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetBackup.Click
        Try
            Me.AGY_BAKPathNameTextBox.Text = localFolder("C:\Program Files\CYDERIA06 Backup")
            My.Settings.Save()
            CreateDBbbackupFile()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub AGY_BAKPathNameTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AGY_BAKPathNameTextBox.DoubleClick
        Try
            ' The path box stays read-only until double-clicked, so a typed path needs this step
            ' first.
            Me.AGY_BAKPathNameTextBox.ReadOnly = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnFolderSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolderSelect.Click
        Dim folderResult As DialogResult
        Try

            ' On OK the chosen folder goes to both the text box and BackupPath and is saved;
            ' cancelling leaves both unchanged.
            folderResult = FolderBrowserDialog1.ShowDialog()
            If folderResult = Windows.Forms.DialogResult.OK Then
                Me.AGY_BAKPathNameTextBox.Text = Me.FolderBrowserDialog1.SelectedPath()
                My.Settings.BackupPath = Me.FolderBrowserDialog1.SelectedPath()
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Copies each of four databases into the backup folder under fixed names, overwriting earlier
    ''' backups; sources that do not exist are skipped silently, and the zip database is never
    ''' included.
    ''' </summary>
    Private Sub CreateDBbbackupFile()
        Dim backUpFolder As String
        Try
            backUpFolder = My.Settings.BackupPath
            ' An empty BackupPath fails the Exists test, and CreateDirectory then throws, which
            ' the handler below reports.
            If Not Directory.Exists(backUpFolder) Then
                Directory.CreateDirectory(backUpFolder)
            End If
            ' Target names are fixed, so a LogPath of D:\X\MyLog.mdb is still saved as
            ' DailyLog.mdb in the backup folder.
            If File.Exists(My.Settings.LogPath) Then
                File.Copy(My.Settings.LogPath, (backUpFolder + "\DailyLog.mdb"), True)
            End If
            If File.Exists(My.Settings.DBPath) Then
                File.Copy(My.Settings.DBPath, (backUpFolder + "\WELDEFEN.mdb"), True)
            End If
            If File.Exists(My.Settings.NbDbPath) Then
                File.Copy(My.Settings.NbDbPath, (backUpFolder + "\NameBase.mdb"), True)
            End If
            If File.Exists(My.Settings.K9ExpensePath) Then
                File.Copy(My.Settings.K9ExpensePath, (backUpFolder + "\K9Expense.mdb"), True)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Resets the registration values in AgyInfo and clears the code boxes; Label11 and
    ''' btnSubmitCode are made visible only by the hideIt call at the end.
    ''' </summary>
    Private Sub btnClearReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearReg.Click
        Try
            ' hideIt puts index 1 in the registered banner and switches on index 7, so both must
            ' be reset before it runs.
            AgyInfo(1) = "UNREGISTERED"
            AGY_RegisteredTextBox.Text = "NO"
            AgyInfo(7) = "NO"
            AGY_AgencyNameTextBox.Text = "UNREGISTERED"
            AgyNameBox.Text = "UNREGISTERED"
            AgyNameBox.Enabled = True
            AGY_REG1TextBox.Visible = True
            AGY_REG2TextBox.Visible = True
            AGY_REG3TextBox.Visible = True
            AGY_REG4TextBox.Visible = True
            AGY_REG5TextBox.Visible = True
            AGY_FinalREGTextBox.Visible = True
            SubscrDate.Visible = True
            Label30.Visible = True
            ' Emptying the code boxes means stale codes are not shown again once hideIt makes them
            ' visible.
            AGY_REG1TextBox.Clear()
            AGY_REG2TextBox.Text = ""
            AGY_REG3TextBox.Text = ""
            AGY_REG4TextBox.Text = ""
            AGY_REG5TextBox.Text = ""
            AGY_FinalREGTextBox.Text = ""
            SubscrDate.Text = ""
            ' Must come after AgyInfo(7) is set to "NO", because hideIt picks its branch from that
            ' value.
            hideIt()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets control visibility from AgyInfo(7); a value matching no case leaves every control as it
    ''' was.
    ''' </summary>
    Private Sub hideIt()
        Try
            ' what is the department registration level?
            Select Case AgyInfo(7)
                Case "SINGLE", "UNLIMITED", "LARGE"
                    AgyNameBox.Enabled = False
                    AGY_REG1TextBox.Visible = False
                    AGY_REG2TextBox.Visible = False
                    AGY_REG3TextBox.Visible = False
                    AGY_REG4TextBox.Visible = False
                    AGY_REG5TextBox.Visible = False
                    AGY_FinalREGTextBox.Visible = False
                    Label11.Visible = False
                    SubscrDate.Visible = False
                    Label30.Visible = False
                    btnSubmitCode.Visible = False
                    Label10.Text = "** REGISTERED TO " + AgyInfo(1) + " **"

                ' These three values hide the same controls as the registered case, but Label10
                ' reports subscription status instead of the owner.
                Case "SUBSCRIBE", "SUB-UNL", "SUB-LG" ' subscription licenses
                    AgyNameBox.Enabled = False
                    AGY_REG1TextBox.Visible = False
                    AGY_REG2TextBox.Visible = False
                    AGY_REG3TextBox.Visible = False
                    AGY_REG4TextBox.Visible = False
                    AGY_REG5TextBox.Visible = False
                    AGY_FinalREGTextBox.Visible = False
                    Label11.Visible = False
                    SubscrDate.Visible = False
                    Label30.Visible = False
                    btnSubmitCode.Visible = False
                    ' now check and see if the subscription is active
                    If CDate(AgyInfo(17)) > CDate(AgyInfo(16)) Then
                        Label10.Text = "** SUBSCRIPTION VALID UNTIL " + CStr(AgyInfo(17)) + " **"
                    Else
                        Label10.Text = "** SUBSCRIPTION EXPIRED ON " + CStr(AgyInfo(17)) + " **"
                    End If

                ' This branch never touches SubscrDate or Label30, so they keep whatever
                ' visibility the caller set.
                Case "NO"
                    Label10.Text = "** DATABASE UNREGISTERED **"
                    AgyNameBox.Enabled = True
                    AGY_REG1TextBox.Visible = True
                    AGY_REG2TextBox.Visible = True
                    AGY_REG3TextBox.Visible = True
                    AGY_REG4TextBox.Visible = True
                    AGY_REG5TextBox.Visible = True
                    AGY_FinalREGTextBox.Visible = True
                    Label11.Visible = True
                    btnSubmitCode.Visible = True

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

End Class
