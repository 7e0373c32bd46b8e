' Lets the user review agency settings and repoint the application's Jet OLE DB databases, by hand
' or to the configured default data root. Load fills the agency table through the saved main
' connection string, may drop one tab, styles the tooltips and gives empty preference combo boxes
' their first entry; Shown then picks the starting tab and turns those combo boxes on or off. Each
' path button builds a connection string from the default root or from a file picked in the shared
' OpenFileDialog1, shows it in text boxes, stores it in My.Settings and calls My.Settings.Save.
' When SetAllDBPaths is on, the main database choice also repoints the NameBase, DailyLog and
' K9Expense databases and the picture folder to the same folder. The exit button restores the main
' form and calls Me.Close, which raises FormClosing, where registration fields are checked and
' saveAgyInfo runs.
Option Strict Off
Option Explicit On
Imports System
Imports System.IO
Imports Oracle.DataAccess.Client
Imports Oracle.DataAccess.Types
Partial Public Class AgencyInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every way of closing the form, including the exit button, so agency information is
    ''' saved however the form goes away.
    ''' </summary>
    Private Sub AgencyInfo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'This controls the Exit process and saving of customer information
        'EXIT PROCESS
        Try
            ' The Then branch is empty so the four accepted registration values leave the fields
            ' as they are; any other text, including an empty box, replaces the agency name and
            ' clears the five registration parts and the final code before saving.
            If AGY_RegisteredTextBox.Text = "SINGLE" Or AGY_RegisteredTextBox.Text = "UNLIMITED" Or AGY_RegisteredTextBox.Text = "SUBSCRIBE" Or AGY_RegisteredTextBox.Text = "SUB-UNL" Then
            Else
                AgyNameBox.Text = "UNREGISTERED"
                AGY_REG1TextBox.Text = ""
                AGY_REG2TextBox.Text = ""
                AGY_REG3TextBox.Text = ""
                AGY_REG4TextBox.Text = ""
                AGY_REG5TextBox.Text = ""
                AGY_FinalREGTextBox.Text = ""
            End If

            'SAVE INFORMATION PROCESS 

            'Call all save routines
            saveAgyInfo()

            ' These main form updates run only after saveAgyInfo returns; if it throws, the catch
            ' shows the message and the menus stay in whatever state they were.
            K9Main.lblStatus.Text = ("Select a task from the menu... ")
            K9Main.mnuView.Enabled = True
            K9Main.mnuTools.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub AgencyInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' called when form is first loaded 
        Try

            ' The adapter's connection string is set before Fill so the agency table is read from
            ' the database last chosen on the path tabs, not from a design-time string.
            Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.AgencyInfoTableAdapter.Fill(Me.WELDEFENDataSet.AgencyInfo)

            K9Main.lblStatus.Text = ("Agency settings.")

            ' The tab is removed by position, so this depends on the designer's tab order; with
            ' fewer than ten tabs the call throws and the catch below reports it, skipping the
            ' remaining load steps.
            If File.Exists("C:\VendorLic.txt") = False And AgyInfo(7) = "UNLIMITED" Then
                Me.TabControl1.Controls.Remove(Me.TabControl1.TabPages(9))
            End If

            'This sets the colors of the ToolTips to the InfoBar colors
            Me.ToolTip1.IsBalloon = True
            ' Tooltip colors come from the same settings the InfoBar uses, so a color change there
            ' carries over here.
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor

            'calls hide it to hide labels and toolbars on the infbar which have to remain invisible
            hideIt()

            ''make all combo boxes default to first entry if theh are null
            If AGY_Pref1ComboBox.Text = "" Then
                ' Setting SelectedIndex to 0 throws if the combo box has no items; the exception
                ' then skips the remaining combo box defaults.
                AGY_Pref1ComboBox.SelectedIndex = 0
            End If

            If AGY_Pref2ComboBox.Text = "" Then
                AGY_Pref2ComboBox.SelectedIndex = 0
            End If

            If AGY_Pref3ComboBox.Text = "" Then
                AGY_Pref3ComboBox.SelectedIndex = 0
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExitAgyInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitAgyInfo.Click
        Try
            ' Restores the main form's menu strip and panel width, which are put back before this
            ' form closes.
            K9Main.MnuStripMain.Visible = True
            K9Main.Panel1.Width = 200
            K9Main.lblStatus.Text = "Select a task from the menu... "
            AgyInfo(18) = "Control"
            'the InfoBar list is still empty when this form is opened from the login's Select Database link
            If frmK9Main.lstInfoBar.Items.Count > 0 Then frmK9Main.lstInfoBar.SelectedIndex = 0
            frmK9Main.lblInfbarForm.Text = "Main Menu"
            ' Closing raises FormClosing, so the save in that handler runs after these main form
            ' changes.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Points the main database back to WELDEFEN.mdb under defaultDataRoot and, if SetAllDBPaths is
    ''' on, the other databases too.
    ''' </summary>
    Private Sub btnResetPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetPath.Click
        'This changes all the default system paths to the original installation folder
        Try

            Dim k9Conn As String
            Dim NbConn As String
            Dim LogConn As String
            Dim ExpConn As String
            Dim fi As IO.FileInfo
            Dim DpFolder As String
            Dim dflRoot As String
            dflRoot = (My.Settings.defaultDataRoot)
            ' With defaultDataRoot = "C:\K9Data" this points at "C:\K9Data\WELDEFEN.mdb". The
            ' file is not checked for existence here.
            k9Conn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dflRoot & "\WELDEFEN.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            ' Both the connection string and the plain file path are updated, in the text boxes
            ' and in settings, so the two tabs and the next load agree.
            txtDBPath.Text = k9Conn
            My.Settings.K9ConnString = k9Conn
            DbPath.Text = dflRoot & "\WELDEFEN.mdb"
            My.Settings.DBPath = dflRoot & "\WELDEFEN.mdb"

            ' Each of the three other databases is repointed only if its file exists under the
            ' root; a missing one keeps its old settings and shows a message while the others
            ' still go ahead. PicturePath is set without any existence check.
            If My.Settings.SetAllDBPaths = True Then

                fi = My.Computer.FileSystem.GetFileInfo(OpenFileDialog1.FileName)
                DpFolder = fi.DirectoryName

                If File.Exists(dflRoot & "\NameBase.mdb") Then
                    NbConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & dflRoot & "\NameBase.mdb" & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

                    My.Settings.NBConnStr = NbConn
                    My.Settings.NbDbPath = dflRoot & "\NameBase.mdb"
                Else
                    MessageBox.Show("The LE NameBase database could not be found at this location." & "Please try again or set this path manually on the Daily Log Path Settings tab.", "** Database Not Found **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

                If File.Exists(dflRoot & "\DailyLog.mdb") Then
                    LogConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & dflRoot & "\DailyLog.mdb" & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                    My.Settings.LogConnString = LogConn
                    My.Settings.LogPath = dflRoot & "\DailyLog.mdb"
                Else
                    MessageBox.Show("The Daily Log database could not be found at this location." & "Please try again or set this path manually on the Daily Log Path Settings tab.", "** Database Not Found **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

                If File.Exists(dflRoot & "\K9Expense.mdb") Then
                    ExpConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & dflRoot & "\K9Expense.mdb" & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                    My.Settings.K9ExpenseConnString = ExpConn
                    My.Settings.K9ExpensePath = dflRoot & "\K9Expense.mdb"
                Else
                    MessageBox.Show("The Expense database could not be found at this location." & "Please try again or set this path manually on the Daily Log Path Settings tab.", "** Database Not Found **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

                My.Settings.PicturePath = dflRoot & "\Pictures"
                MessageBox.Show("Database paths have been set to the default database location.")

            Else
                MessageBox.Show("Database path has been set to the default database location.")
            End If


            ' Save is reached only if nothing above threw; a dismissed message box does not stop
            ' it.
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Points the main database at a picked file and, when SetAllDBPaths is on, the other databases
    ''' at files of fixed names in that file's folder.
    ''' </summary>
    Private Sub btnSetk9path_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetk9path.Click
        'This changes all nessary database paths to a new system location 
        Try
            Dim k9Conn As String
            Dim NbConn As String
            Dim LogConn As String
            Dim ExpConn As String

            OpenFileDialog1.Title = "Select an appropriate CYDERIA 2006 database file"
            OpenFileDialog1.DefaultExt = "mdb"
            OpenFileDialog1.Filter = "mdb files (*.mdb)|*.mdb|All files (*.*)|*.*"
            OpenFileDialog1.FileName = "WELDEFEN.mdb"
            OpenFileDialog1.InitialDirectory = My.Settings.defaultDataRoot
            ' On Cancel nothing is changed, though Save still runs below.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                k9Conn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & OpenFileDialog1.FileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                txtDBPath.Text = k9Conn
                DbPath.Text = OpenFileDialog1.FileName
                My.Settings.K9ConnString = k9Conn

                Dim DpFolder As String
                ' With "D:\Data\WELDEFEN.mdb" chosen, DpFolder is "D:\Data" and the daily log is
                ' looked for at "D:\Data\DailyLog.mdb".
                Dim fi As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(OpenFileDialog1.FileName)
                DpFolder = fi.DirectoryName

                ' Same existence rule as the reset button: only files found next to the chosen
                ' database are taken; missing ones keep their earlier paths.
                If My.Settings.SetAllDBPaths = True Then

                    If File.Exists(DpFolder & "\NameBase.mdb") Then
                        NbConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & DpFolder & "\NameBase.mdb" & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

                        My.Settings.NBConnStr = NbConn
                        My.Settings.NbDbPath = DpFolder & "\NameBase.mdb"
                    Else
                        MessageBox.Show("The LE NameBase database could not be found at this location. " & "Please try again or set this path manually on the Daily Log Path Settings tab.", "** Database Not Found **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                    If File.Exists(DpFolder & "\DailyLog.mdb") Then
                        LogConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & DpFolder & "\DailyLog.mdb" & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                        My.Settings.LogConnString = LogConn
                        My.Settings.LogPath = DpFolder & "\DailyLog.mdb"
                    Else
                        MessageBox.Show("The Daily Log database could not be found at this location. " & "Please try again or set this path manually on the Daily Log Path Settings tab.", "** Database Not Found **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                    If File.Exists(DpFolder & "\K9Expense.mdb") Then
                        ExpConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & DpFolder & "\K9Expense.mdb" & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                        My.Settings.K9ExpenseConnString = ExpConn
                        My.Settings.K9ExpensePath = DpFolder & "\K9Expense.mdb"
                    Else
                        MessageBox.Show("The Expense database could not be found at this location. " & "Please try again or set this path manually on the Daily Log Path Settings tab.", "** Database Not Found **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                    My.Settings.PicturePath = DpFolder & "\Pictures"
                End If

                ' Reports the chosen folder whether or not SetAllDBPaths was on.
                MessageBox.Show("All Database paths have been set to " & DpFolder)
            End If

            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Shown fires after Load, so these choices apply to a form that is already filled.
    ''' </summary>
    Private Sub AgencyInfo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'IF COMING FORM DB SELECT CHANGE TAB
        Try
            ' Gpass is cleared right after use so a later opening does not jump to the database
            ' tab again.
            If Gpass = "DB" Then
                Me.TabControl1.SelectedTab = TabPage3
            End If
            Gpass = Nothing

            'la contacts disabled by default 
            If Val(AgyInfo(4)) < 2 Then
                ' Val reads the leading number of AgyInfo(4): "3" or "2.5" enable the combo boxes,
                ' while an empty or non-numeric entry gives 0 and disables them.
                Me.AGY_Pref1ComboBox.Enabled = False
                Me.AGY_Pref2ComboBox.Enabled = False
                Me.AGY_Pref3ComboBox.Enabled = False
            Else
                Me.AGY_Pref1ComboBox.Enabled = True
                Me.AGY_Pref2ComboBox.Enabled = True
                Me.AGY_Pref3ComboBox.Enabled = True
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Repoints only the NameBase connection string, saving at once; the other databases are
    ''' untouched.
    ''' </summary>
    Private Sub btnSetNbPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetNbPath.Click
        'This changes the path to the NameBase database
        Try
            Dim NbConn As String
            OpenFileDialog1.Title = "Select an appropriate NameBase database file"
            OpenFileDialog1.DefaultExt = "mdb"
            OpenFileDialog1.Filter = "mdb files (*.mdb)|*.mdb|All files (*.*)|*.*"
            OpenFileDialog1.InitialDirectory = My.Settings.defaultDataRoot
            OpenFileDialog1.FileName = "NameBase.mdb"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                NbConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & OpenFileDialog1.FileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                txtNbConnStr.Text = NbConn
                txtNbPath.Text = OpenFileDialog1.FileName
                My.Settings.NBConnStr = NbConn
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the default NameBase path from defaultDataRoot without checking that the file exists,
    ''' so a missing file shows up only when the database is opened.
    ''' </summary>
    Private Sub btnSetNbPathDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetNbPathDefault.Click
        'This changes the path to the default NameBase database 
        Dim dflRoot As String
        dflRoot = (My.Settings.defaultDataRoot)
        Dim NbConn As String
        Try
            NbConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dflRoot & "\NameBase.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            txtNbConnStr.Text = NbConn
            My.Settings.NBConnStr = NbConn
            txtNbPath.Text = dflRoot & "\NameBase.mdb"
            My.Settings.Save()
            MessageBox.Show("Database path has been set to the default database.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Repoints only the Daily Log connection string to the picked file and saves at once; Cancel
    ''' changes nothing.
    ''' </summary>
    Private Sub btnSetLogPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetLogPath.Click
        Try
            Dim LogConn As String

            OpenFileDialog1.Title = "Select an appropriate Daily Log database file"
            OpenFileDialog1.DefaultExt = "mdb"
            OpenFileDialog1.Filter = "mdb files (*.mdb)|*.mdb|All files (*.*)|*.*"
            OpenFileDialog1.InitialDirectory = My.Settings.defaultDataRoot
            OpenFileDialog1.FileName = "DailyLog.mdb"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                LogConn = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & OpenFileDialog1.FileName & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                Me.TextBox2.Text = LogConn
                TextBox1.Text = OpenFileDialog1.FileName
                My.Settings.LogConnString = LogConn
                My.Settings.Save()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
