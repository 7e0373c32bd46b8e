' Holds the application's shared state and helpers: the open database connections, one shared
' instance of each form, and routines that set up the per-user data folder, build connection
' strings, open connections, compact and back up the Access files, style grids and format text.
' The path the code implies starts with setDefaultDbPaths, which calls CreateDataDirectory when
' the data root is missing. It then writes the connection strings and file paths into settings,
' which the connect routines and manualBackup later read. Nearly every routine catches its own
' exceptions and shows a message box instead of rethrowing, so a caller sees failure only as an
' unopened connection or a default return value.
Imports System.Net
Imports System.Deployment.Application
Imports System.Data.OleDb
Imports System.Math
Imports System.IO
Imports System.Drawing
Module Module1

    ''' <summary>
    ''' Each connection field stays Nothing until its connect routine runs, and is then shared by
    ''' all code that uses this module.
    ''' </summary>
    Friend K9Connection As OleDbConnection
    Friend NameBaseConnection As OleDbConnection
    Friend LogConnection As OleDbConnection
    Friend ZipConnection As OleDbConnection
    Friend ExpenseConnection As OleDbConnection
    ''' <summary>
    ''' Both Oracle connections are built from the same three user settings; connectToOracle fills
    ''' the first and connectToOracle2 the second.
    ''' </summary>
    Friend OracleConnection1 As Oracle.DataAccess.Client.OracleConnection
    Friend OracleConnection2 As Oracle.DataAccess.Client.OracleConnection
    Friend objCommand As OleDbCommand
    ''' <summary>
    ''' myGuid is the key that fillUseSuspects passes to the suspects query, so it must be set
    ''' before that call.
    ''' </summary>
    Friend Gpass, myGuid, InfoPass, currForm As String
    ''' <summary>
    ''' These form instances are created when the module is first used and are shared by the whole
    ''' program; routines here such as hideInfoBar and fillUseSuspects work on these exact
    ''' instances.
    ''' </summary>
    Friend frmCite As New Cites
    Friend frmUOF As New UOF
    Friend frmUsage As New UseForm
    Friend frmTngForm As New TngForm
    Friend frmSuspects As New Suspects
    Friend frmTngActs As New TngActs
    Friend frmUseActs As New UseAct
    Friend frmHandler As New Handlers
    Friend frmK9 As New K9info
    Friend frmNameLookup As New Names
    Friend frmMedical As New Medical
    Friend frmResume As New ResumeForm
    Friend frmDailyLog As New DailyLog
    Friend frmTngAids As New Aids
    Friend frmCerts As New CertForm
    Friend FrmSplash As New SplashScreen1
    Friend frmVehicles As New Vehicles
    Friend frmExpense As New Expenses
    Friend frmK9Main As New K9Main
    Friend frmImageViewer As New ImageViewer
    Friend frmBolo As New Bolo
    Friend recCount As Integer
    Friend FirstSave As Boolean
    ''' <summary>
    ''' Declared with an upper bound of 22, so the array has 23 slots, indexed 0 to 22.
    ''' </summary>
    Friend AgyInfo(22) As String
    Friend blnNewPic As Boolean
    ''' <summary>
    ''' Two line breaks, for separating paragraphs in message text.
    ''' </summary>
    Friend doubleFeed As String = vbCrLf & vbCrLf

    ''' <summary>
    ''' Reads K9ConnString, so the string must already point at the user's database, normally by way
    ''' of setDefaultDbPaths. Each call creates a new connection object in K9Connection.
    ''' </summary>
    Public Sub connectToDB()
        'this sub creates a connection string,creates and opens a connection to the db
        Try
            K9Connection = New OleDbConnection(My.Settings.K9ConnString)
            K9Connection.Open()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The parameter is typed Object, so every property in the With block is resolved at run time
    ''' and any DataGridView can be passed. If one assignment throws, the Catch skips the remaining
    ''' settings as well as the two calls at the end.
    ''' </summary>
    Public Sub InitializeDataGridView(ByVal sender As Object)
        Try
            'Initializes a DataGridView.
            With sender
                ' Sets the grid to read-only display with single, full-row selection and no blank
                ' new row; users may still delete rows, reorder columns and resize columns.
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = True
                .AllowUserToOrderColumns = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                .autosizecolumnsmode = DataGridViewAutoSizeColumnsMode.Fill
                .readonly = True
                .AllowUserToResizeColumns = True
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                ' Colors and fonts for cells and alternating rows come from user settings, so a
                ' change there affects every grid styled here afterward. Header colors and header
                ' font are fixed.
                .DefaultCellStyle.SelectionBackColor = My.Settings.GridSelectedBackColor
                .DefaultCellStyle.SelectionForeColor = My.Settings.GridSelectedForeColor
                .DefaultCellStyle.Font = My.Settings.GridDefaultFont
                .DefaultCellStyle.forecolor = My.Settings.GridDefaultForecolor
                .RowHeadersDefaultCellStyle.SelectionBackColor = Color.Empty
                .RowsDefaultCellStyle.BackColor = My.Settings.GridDefaultBackColor
                .AlternatingRowsDefaultCellStyle.BackColor = My.Settings.GridAltBackColor
                .AlternatingRowsDefaultCellStyle.forecolor = My.Settings.GridAltForeColor
                .AlternatingRowsDefaultCellStyle.font = My.Settings.GridAltFont
                .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.BackColor = Color.Black
                .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
                .RowHeadersDefaultCellStyle.BackColor = Color.Black
            End With
            ' deleteRowsOnKey and fillColumnsNow run only after all styling succeeded, and in this
            ' order.
            deleteRowsOnKey(sender)
            fillColumnsNow(sender)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the name database from NBConnStr, which setDefaultDbPaths builds from the data root.
    ''' </summary>
    Public Sub ConnectToNB()
        'this sub creates a connection string,creates and opens a connection to the Namebase db
        Try
            ' Like connectToDB, a failed Open leaves NameBaseConnection holding a closed connection.
            NameBaseConnection = New OleDbConnection(My.Settings.NBConnStr)
            NameBaseConnection.Open()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the daily-log database from LogConnString, which setDefaultDbPaths builds from the
    ''' data root.
    ''' </summary>
    Public Sub ConnectToLogDB()
        'this sub creates a connection string,creates and opens a connection to the syslog db
        Try
            LogConnection = New OleDbConnection(My.Settings.LogConnString)
            LogConnection.Open()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the zip-code database. Its connection string, unlike the others, carries no database
    ''' password.
    ''' </summary>
    Public Sub ConnectToZip()
        'this sub creates a connection string,creates and opens a connection to the zip code db
        Try
            ZipConnection = New OleDbConnection(My.Settings.ZipConnString)
            ZipConnection.Open()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Before filling, points the table adapter at the current K9ConnString, so the fill reads the
    ''' per-user database the settings name. It then loads the suspects rows matching myGuid into
    ''' the Usage form's dataset.
    ''' </summary>
    Public Sub fillUseSuspects()

        Try
            frmUsage.SuspectsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            frmUsage.SuspectsTableAdapter.FillByUsage(frmUsage.WELDEFENDataSet.suspects, myGuid)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Compacts one Access file in three steps: compact into a sibling file, copy that over the
    ''' original, then delete the sibling. If compaction throws, the copy and delete are skipped and
    ''' the original file is left as it was.
    ''' </summary>
    Public Sub compactSelDB(ByVal Cstring As String, ByVal Cpath As String)
        Try

            Dim dbFileInfo As New FileInfo(Cpath)
            Dim firstLeft = dbFileInfo.Name()
            ' Cstring is the connection string and Cpath the file path of the same database, so
            ' the file name must appear in both. For example, "D:\Data\WELDEFEN.mdb" gives the
            ' target "D:\Data\Compacted_WELDEFEN.mdb".
            Dim newName = Cstring.Replace(firstLeft, "Compacted_" & firstLeft)
            ' tempPath is the file-system path of the same compacted file that newName addresses
            ' through the connection string.
            Dim tempPath = Cpath.Replace(firstLeft, "Compacted_" & firstLeft)
            Dim dbEngine As New JRO.JetEngine
            ' The compacted copy is written to a new file; the source named by Cstring is only
            ' read here.
            dbEngine.CompactDatabase(Cstring, newName)
            ' Overwrite is True, so the compacted copy replaces the original in place. Deleting
            ' the temporary file afterward keeps the next compaction's target name free.
            System.IO.File.Copy(tempPath, Cpath, True)
            System.IO.File.Delete(tempPath)
            MessageBox.Show(dbFileInfo.Name + " has been compacted successfully!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds every connection string and file path from defaultDataRoot and saves them. The
    ''' database files are copied only when the whole data folder is missing, because
    ''' CreateDataDirectory is called only then. If the folder exists but a file is absent, the
    ''' settings still point at that file.
    ''' </summary>
    Public Sub setDefaultDbPaths()
        'Grab the user's defaul data directory
        Dim userDataLocation As String = My.Settings.defaultDataRoot
        'This sub will check if the user has experienced the My.Settings.reValidated reset. If so, set their connection strings
        Try
            'Check for dir
            If Not System.IO.Directory.Exists(userDataLocation) Then
                CreateDataDirectory()
            End If
            ' Each database gets a connection string, read by the connect routines, and a file
            ' path, read by manualBackup. Both are built from the same folder and file name, so
            ' they stay in step.
            My.Settings.LogConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & userDataLocation & "\DailyLog.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            My.Settings.LogPath = userDataLocation & "\DailyLog.mdb"
            My.Settings.K9ConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & userDataLocation & "\WELDEFEN.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            My.Settings.DBPath = userDataLocation & "\WELDEFEN.mdb"
            My.Settings.NBConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & userDataLocation & "\NameBase.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            My.Settings.NbDbPath = userDataLocation & "\NameBase.mdb"
            My.Settings.K9ExpenseConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & userDataLocation & "\K9Expense.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            My.Settings.K9ExpensePath = userDataLocation & "\K9Expense.mdb"
            ' Reads defaultDataRoot directly, which is the same value as userDataLocation.
            My.Settings.PicturePath = My.Settings.defaultDataRoot & "\Pictures"
            ' The zip database gets no file-path setting, so manualBackup never copies it.
            My.Settings.ZipConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & userDataLocation & "\zipbase.mdb;"
            ' Saving persists the strings, so later sessions reuse them without calling this
            ' routine again.
            My.Settings.Save()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the data root and its Updater subfolder if needed, then copies each database that is
    ''' missing into them. All copies share one Try, so a missing source file stops every copy after
    ''' it.
    ''' </summary>
    Public Sub CreateDataDirectory()
        'Grab the user's defaul data directory
        Dim userDataLocation As String = My.Settings.defaultDataRoot
        ' The Updater folder receives a blank database and the updater files, kept apart from the
        ' live data.
        Dim updateRoot As String = My.Settings.defaultDataRoot & "\Updater"
        'This sub will check for the user's data directory and create it if it does not exist, then copy any missing db's into it
        Try
            'Check for dir
            If Not System.IO.Directory.Exists(userDataLocation) Then
                System.IO.Directory.CreateDirectory(userDataLocation)
            End If

            If Not System.IO.Directory.Exists(updateRoot) Then
                System.IO.Directory.CreateDirectory(updateRoot)
            End If
            'Check if the db's exist
            If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
                ' Each copy happens only if the target is absent, and Copy is called without
                ' overwrite, so existing user data is never replaced.
                If Not IO.File.Exists(userDataLocation + "\DailyLog.mdb") Then
                    System.IO.File.Copy(System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\DailyLog.mdb", userDataLocation & "\DailyLog.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\WELDEFEN.mdb") Then
                    System.IO.File.Copy(System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\WELDEFEN.mdb", userDataLocation & "\WELDEFEN.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\NameBase.mdb") Then
                    System.IO.File.Copy(System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\NameBase.mdb", userDataLocation & "\NameBase.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\zipbase.mdb") Then
                    System.IO.File.Copy(System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\zipbase.mdb", userDataLocation & "\zipbase.mdb")
                End If
                ' The Updater copy is taken from BlankWELDEFEN.mdb but saved under the live file's
                ' name, WELDEFEN.mdb.
                If Not IO.File.Exists(updateRoot + "\WELDEFEN.mdb") Then
                    System.IO.File.Copy(System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\BlankWELDEFEN.mdb", updateRoot & "\WELDEFEN.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\K9Expense.mdb") Then
                    System.IO.File.Copy(System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\K9Expense.mdb", userDataLocation & "\K9Expense.mdb")
                End If

            Else
                If Not IO.File.Exists(userDataLocation + "\DailyLog.mdb") Then
                    System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\DailyLog.mdb", userDataLocation & "\DailyLog.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\WELDEFEN.mdb") Then
                    System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\WELDEFEN.mdb", userDataLocation & "\WELDEFEN.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\NameBase.mdb") Then
                    System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\NameBase.mdb", userDataLocation & "\NameBase.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\zipbase.mdb") Then
                    System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\zipbase.mdb", userDataLocation & "\zipbase.mdb")
                End If
                If Not IO.File.Exists(updateRoot + "\WELDEFEN.mdb") Then
                    System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\BlankWELDEFEN.mdb", updateRoot & "\WELDEFEN.mdb")
                End If
                If Not IO.File.Exists(userDataLocation + "\K9Expense.mdb") Then
                    System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\K9Expense.mdb", userDataLocation & "\K9Expense.mdb")
                End If
            End If
            ' The updater program and its instructions always come from the startup folder,
            ' whichever deployment branch ran above.
            If Not IO.File.Exists(updateRoot + "\Updater.mde") Then
                System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\Updater.mde", updateRoot & "\Updater.mde")
            End If
            If Not IO.File.Exists(updateRoot + "\UPDATER INTRUCTIONS.doc") Then
                ' Overwrite is set to True, but the copy runs only when the file is missing, so
                ' nothing is overwritten here.
                System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\UPDATER INTRUCTIONS.doc", updateRoot & "\UPDATER INTRUCTIONS.doc", True)
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts whole calendar months between the dates, divides by 12 and takes the floor. It then
    ''' subtracts a year when both dates fall in the same month and the as-of day is earlier than
    ''' the birth day. Example: born on day 20 and measured on day 10 of the same month ten years
    ''' later gives 120 months, 120 / 12 = 10, then 10 &lt; 20 makes it 9. The Integer result is
    ''' returned as a String.
    ''' </summary>
    Public Function GetAge(ByVal Birthdate As Date, Optional ByVal AsOf As Date = #1/1/1700#) As String
        Try
            Dim YearsOld As Int32
            Dim MonthsOld As Int32
            Dim MonthCurr As Int32
            Dim MonthDiff As Int32
            Dim YrDec As Decimal
            Dim DayCurr As Long
            Dim DayBirth As Long
            'if the asof date is not passed in, then use now
            If AsOf = "#1/1/1700#" Then AsOf = Date.Now
            'Separate day, months and year for both inputs
            DayBirth = DatePart(DateInterval.Day, Birthdate)
            DayCurr = DatePart(DateInterval.Day, AsOf)
            MonthsOld = DatePart(DateInterval.Month, Birthdate)
            MonthCurr = DatePart(DateInterval.Month, AsOf)
            'Calculate total months between input dates
            MonthDiff = DateDiff(DateInterval.Month, Birthdate, AsOf)
            ' MonthDiff / 12 is floating division, for example 125 / 12 = 10.41…, which the floor
            ' below turns into 10.
            YrDec = CDec(MonthDiff / 12)
            'Age must be a whole number
            YearsOld = Math.Floor(YrDec)
            If MonthsOld = MonthCurr Then
                If DayCurr < DayBirth Then
                    YearsOld = YearsOld - 1
                End If
            End If
            Return YearsOld
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Returns True only if a full request to a fixed public web site gets a response. Any failure
    ''' while getting the response gives False; a DNS error, timeout or HTTP error status all look
    ''' the same.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        Dim objUri As New System.Uri("http://www.yahoo.com/")
        Dim wreq As WebRequest
        Dim wresp As WebResponse
        'Create URI object to the Uniform Resource Identifier (URI).
        wreq = WebRequest.Create(objUri)
        'Attempt to get response and return True

        Try
            'Get a response from site.
            wresp = wreq.GetResponse
            'Release the response object resources.
            wresp.Close()
            ' The response is closed before returning, so its connection is released.
            wreq = Nothing
            'Request and response were successful, so return True.
            Return True
        Catch
            'Request or response failed, return false.
            wreq = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens the expense database from K9ExpenseConnString, which setDefaultDbPaths builds from the
    ''' data root.
    ''' </summary>
    Public Sub ConnectToExpense()
        'this sub creates a connection string,creates and opens a connection to the expense db
        Try
            ExpenseConnection = New OleDbConnection(My.Settings.K9ExpenseConnString)
            ExpenseConnection.Open()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The button caption serves as the state flag. Only when it reads "Partial Screen" is the
    ''' panel docked to the top and the caption switched to "Full Screen"; any other caption leaves
    ''' the form unchanged.
    ''' </summary>
    Public Sub hideInfoBar()
        Try
            With frmK9Main
                If .InfoBarFullScreen.Text = "Partial Screen" Then
                    .Panel2.Dock = DockStyle.Top
                    .InfoBarFullScreen.Text = "Full Screen"
                End If
            End With
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the user's info-bar colors, fonts and link color onto controls of the shared main
    ''' form. It needs to run again after those settings change for the new values to appear.
    ''' </summary>
    Public Sub setInfobarPanelColors()
        Try
            With frmK9Main
                'set the panel colors
                .ColorWithAlpha9.Color = My.Settings.InfoBarPanelColor
                .ColorWithAlpha5.Color = My.Settings.InfoBarPanelColor
                .ColorWithAlpha6.Color = My.Settings.InfoBarPanelColor
                .ColorWithAlpha4.Color = My.Settings.InfoBarPanelColor
                .ColorWithAlpha10.Color = My.Settings.InfoBarPanelColor
                'set the txtInfobar's fore color and font
                .txtInfoBar.ForeColor = My.Settings.txtInfoBarColor
                .txtInfoBar.Font = My.Settings.txtInfoBarFont
                .lstInfoBar.ForeColor = My.Settings.txtInfoBarColor
                .lstInfoBar.Font = My.Settings.txtInfoBarFont
                .LinkLabel3.LinkColor = My.Settings.linksColor
                .lblNapwda.LinkColor = My.Settings.linksColor
                .lblUSPCA.LinkColor = My.Settings.linksColor
                .lnkUpdates.LinkColor = My.Settings.linksColor
                .lnkManual.LinkColor = My.Settings.linksColor
                .lnkFieldRecord.LinkColor = My.Settings.linksColor
                .lnkBobsArticle.LinkColor = My.Settings.linksColor
                .LblMessage.ForeColor = My.Settings.linksColor
            End With
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the Oracle connection string from the stored user id, password and data source, then
    ''' opens the first Oracle connection. connectToOracle2 does the same for the second field.
    ''' </summary>
    Public Sub connectToOracle()
        Dim StrOracleConnect As String
        Try
            ' Deposit OracleConnection1.ConnectionString into StrOracleConnect.
            StrOracleConnect = "User Id=" & My.Settings.OrUserId & ";" & "Password=" & My.Settings.OrPass & ";" & "Data Source=" & My.Settings.OrDsource & ";"
            OracleConnection1 = New Oracle.DataAccess.Client.OracleConnection(StrOracleConnect)
            OracleConnection1.Open()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub connectToOracle2()
        Dim StrOracleConnect As String
        Try
            ' Deposit OracleConnection2.ConnectionString into StrOracleConnect.
            StrOracleConnect = "User Id=" & My.Settings.OrUserId & ";" & "Password=" & My.Settings.OrPass & ";" & "Data Source=" & My.Settings.OrDsource & ";"
            OracleConnection2 = New Oracle.DataAccess.Client.OracleConnection(StrOracleConnect)
            OracleConnection2.Open()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Matching is exact and case-sensitive: "True" gives 1 and "False" gives 0. Any other string,
    ''' "true" included, falls through, and the function returns the Integer default of 0.
    ''' </summary>
    Public Function trueFalseConvert(ByVal tfState As String) As Integer
        Try
            Select Case tfState
                Case Is = "True"
                    Return 1
                Case Is = "False"
                    Return 0
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Sentence-cases text. It lowercases everything, capitalizes the first letter within the first
    ''' 10 characters, then capitalizes the first letter found within 10 characters after each '.',
    ''' '!' or '?'. Example: "hello. WORLD" becomes "hello. world", then "Hello. World". The return
    ''' type is Object, and it is Nothing after an error.
    ''' </summary>
    Public Function mCaseSent(ByVal textStr As String)

        Dim strChar As String
        ' x and y are Short, so a counter passing 32,767 overflows; the Catch then shows a message
        ' and the function returns Nothing.
        Dim x As Short
        Dim y As Short

        Try
            textStr = LCase(textStr)
            ' If none of the first 10 characters is a letter, the loop ends with x = 11. The
            ' punctuation scan below then starts at character 11, and nothing earlier is
            ' capitalized.
            For x = 1 To 10
                strChar = Mid(textStr, x, 1)
                If strChar Like "[a-zA-Z]" Then
                    Mid(textStr, x, 1) = UCase(strChar)
                    Exit For
                End If
            Next x
            ' Reuses x, so the punctuation scan starts at the first letter capitalized above
            ' rather than at position 1.
            For x = x To Len(textStr)
                strChar = Mid(textStr, x, 1)
                If strChar Like "[.!?]" Then
                    ' Mid returns an empty string past the end of the text, so looking ahead 10
                    ' characters near the end cannot throw.
                    For y = x + 1 To x + 10
                        strChar = Mid(textStr, y, 1)
                        If strChar Like "[a-zA-Z]" Then
                            Mid(textStr, y, 1) = UCase(strChar)
                            ' Together with the Next, scanning resumes one character past the
                            ' letter just capitalized.
                            x = y
                            Exit For
                        End If
                    Next y
                End If
            Next x
            Return textStr
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Copies each database file and the pictures folder whose setting is non-empty and whose
    ''' source exists into a fixed "Manual Backup" subfolder. Each copy overwrites the previous
    ''' backup. The zip database has no path setting and is not included.
    ''' </summary>
    Public Sub manualBackup()
        Try
            If My.Settings.BackupPath = "" Then
                ' An empty backup path is replaced by a fixed default on the C: drive. That
                ' default is saved with the other settings below, but only if the whole backup
                ' succeeds.
                My.Settings.BackupPath = "C:\CYDERIA06 Backup"
            End If
            Dim userBackupLocation As String = My.Settings.BackupPath & "\Manual Backup"
            'Check for dir
            If Not System.IO.Directory.Exists(userBackupLocation) Then
                System.IO.Directory.CreateDirectory(userBackupLocation)
            End If

            'check if log exists then copy
            If (My.Settings.LogPath <> "") Then
                If (System.IO.File.Exists(My.Settings.LogPath)) Then
                    System.IO.File.Copy(My.Settings.LogPath, userBackupLocation & "\DailyLog.mdb", True)
                End If
            End If

            'check if DB exists then copy
            If (My.Settings.DBPath <> "") Then
                If (System.IO.File.Exists(My.Settings.DBPath)) Then
                    System.IO.File.Copy(My.Settings.DBPath, userBackupLocation & "\WELDEFEN.mdb", True)
                End If
            End If
            'check if NB exists then copy
            If (My.Settings.NbDbPath <> "") Then
                If (System.IO.File.Exists(My.Settings.NbDbPath)) Then
                    System.IO.File.Copy(My.Settings.NbDbPath, userBackupLocation & "\NameBase.mdb", True)
                End If
            End If

            'check if expense db exists then copy
            If (My.Settings.K9ExpensePath <> "") Then
                If (System.IO.File.Exists(My.Settings.K9ExpensePath)) Then
                    System.IO.File.Copy(My.Settings.K9ExpensePath, userBackupLocation & "\K9Expense.mdb", True)
                End If
            End If

            'check if pic folder exists then copy
            If (My.Settings.PicturePath <> "") Then
                If (System.IO.Directory.Exists(My.Settings.PicturePath)) Then
                    ' Copies the whole pictures tree with overwrite, so matching files in the
                    ' backup are replaced and backup files with no source remain.
                    My.Computer.FileSystem.CopyDirectory(My.Settings.PicturePath, userBackupLocation & "\Pictures", True)
                End If
            End If

            ' The backup time is recorded only after every copy above succeeded; any exception
            ' skips it.
            My.Settings.lastBackupPerformed = Date.Now
            My.Settings.Save()
            MessageBox.Show("Manual Backup completed successfully!", "*Backup Successful*")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message + " (Backup timer error)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Offers a manual backup before an export, but only when BackupOnExport is set. The routine
    ''' returns no result, so the OK and Cancel paths look the same to its caller.
    ''' </summary>
    Public Sub exportBackup()
        Try
            If My.Settings.BackupOnExport Then
                Dim d9 As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show("You are about to perform an export. Would you like to perform a Manual Backup of your data first? This creates a secondary backup folder containing all of the data that you are currently connected to. Performing this backup will overwrite the last manual backup performed. Only proceed with this backup if your data is in a good state of repair! Manual backups should be performed at least once a week. Click 'OK' to proceed", "Perform manual Backup before export?", MessageBoxButtons.OKCancel)
                If d9 = DialogResult.OK Then
                    ' manualBackup catches its own errors, so a failed backup also leads to a
                    ' normal return here.
                    manualBackup()
                Else
                    MessageBox.Show("Backup process cancelled!", "Manual Backup Aborted", MessageBoxButtons.OK)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message + " (Backup timer error)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Module
