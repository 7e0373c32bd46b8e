Imports System.Deployment.Application

Partial Public Class AgencyInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the agency name and the six key codes the user typed. When they match, it records one
    ''' of the registration levels in AgyInfo(7), in the registered box and in the agency name, then
    ''' saves. The name needs at least four characters, because Asc of an empty Mid result throws.
    ''' Key boxes compared with numbers must hold numeric text, or the implicit conversion throws.
    ''' Either error goes to the Catch, which shows it without counting an attempt.
    ''' </summary>
    Private Sub btnSubmitCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmitCode.Click
        Try
            ' Any empty field stops here before a key is computed, and such a stop does not count
            ' toward the five refused attempts.
            If AgyNameBox.Text = "" Then GoTo Incomplete
            If AGY_REG1TextBox.Text = "" Then GoTo Incomplete
            If AGY_REG2TextBox.Text = "" Then GoTo Incomplete
            If AGY_REG3TextBox.Text = "" Then GoTo Incomplete
            If AGY_REG4TextBox.Text = "" Then GoTo Incomplete
            If AGY_REG5TextBox.Text = "" Then GoTo Incomplete
            If AGY_FinalREGTextBox.Text = "" Then GoTo Incomplete
            ' GoTo skips the Incomplete block, so that message is reached only from the
            ' empty-field checks above.
            GoTo [Continue]
Incomplete:
            MessageBox.Show("Please make sure that you have provided a registered name as well as all keycodes for proper registration.", "MISSING REGISTRATION INFORMATION", MessageBoxButtons.OK)
            Exit Sub
[Continue]:
            ' The As Double applies to all five names in the list. Each value after the first is
            ' built from the one before it, so the name checks below form a chain.
            Dim AgyNameREG1, AgyNameREG2, AgyNameREG3, AgyNameREG4, AgyNameREG5 As Double
            'Obtain information for first registration sequence
            AgyNameREG1 = Asc(Mid(AgyNameBox.Text, 1, 1)) + 3323
            AgyNameREG2 = Asc(Mid(AgyNameBox.Text, 2, 1)) + 144 + AgyNameREG1
            AgyNameREG3 = Asc(Mid(AgyNameBox.Text, 3, 1)) + 40449 - AgyNameREG2
            AgyNameREG4 = Asc(Mid(AgyNameBox.Text, 4, 1)) + 50778 - AgyNameREG3
            ' This fifth value mixes the third name character with the number typed in the third
            ' key box, so the unlimited code depends on that entry as well as on the name. It is
            ' computed before the third box is checked, so non-numeric text there throws even on
            ' paths that never use it.
            AgyNameREG5 = Asc(Mid(AgyNameBox.Text, 3, 1)) + 70263 - AGY_REG3TextBox.Text
            Dim FinalRegTextBox As String
            FinalRegTextBox = AGY_FinalREGTextBox.Text

            'First registration sequence

            If AGY_REG1TextBox.Text = "K060901" Then 'Checks to see if the first key code has only the letter "k" and then "060901" as numbers
                ' Comparing a Double with box text converts the text to a number, so the match is
                ' numeric rather than textual. A failed check anywhere in this chain drops out of
                ' the nested Ifs to the subscription checks below instead of refusing at once.
                If AgyNameREG1 = AGY_REG2TextBox.Text Then 'Verifies that the AgyNameREG1 certain part of the Name equals a certain number that was pre-calculated and that was typed into the keycode textbox for that user.
                    If AgyNameREG2 = AGY_REG3TextBox.Text Then 'Same thing as above, just takes the second letter of the Name and adds it to the previous value to validate before allowing registration
                        If AgyNameREG3 = AGY_REG4TextBox.Text Then 'Same thing as above
                            If AgyNameREG4 = AGY_REG5TextBox.Text Then 'Same thing as above
                                ' Cases are tried in order, so the two fixed codes are matched
                                ' before the computed one. Each success exits before the
                                ' subscription branch, and any other final code is refused here.
                                Select Case FinalRegTextBox
                                    Case "87161" 'If user's TextBox contains this exact key code then registration for a single user will occur.
                                        AgyInfo(7) = "SINGLE"
                                        AGY_RegisteredTextBox.Text = "SINGLE"
                                        AGY_AgencyNameTextBox.Text = AgyNameBox.Text
                                        AgyInfo(1) = AgyNameBox.Text
                                        hideIt()
                                        ' saveAgyInfo catches and reports its own errors, so the
                                        ' success message below still shows if the write fails.
                                        saveAgyInfo()
                                        MessageBox.Show("Registration attempt has been successful! Thank you for using CYDERIA 2006.", "PRODUCT REGISTERED!", MessageBoxButtons.OK)
                                        Exit Sub
                                    Case "55654" 'The same step is used for the rest of the different registration plans such as single, large agency, and unlimited for basic registrations with no time limit
                                        AgyInfo(7) = "LARGE"
                                        AGY_RegisteredTextBox.Text = "LARGE"
                                        AGY_AgencyNameTextBox.Text = AgyNameBox.Text
                                        AgyInfo(1) = AgyNameBox.Text
                                        hideIt()
                                        saveAgyInfo()
                                        MessageBox.Show("Registration attempt has been successful! Thank you for using CYDERIA 2006.", "PRODUCT REGISTERED!", MessageBoxButtons.OK)
                                        Exit Sub
                                    Case AgyNameREG5.ToString
                                        AgyInfo(7) = "UNLIMITED"
                                        AGY_RegisteredTextBox.Text = "UNLIMITED"
                                        AGY_AgencyNameTextBox.Text = AgyNameBox.Text
                                        AgyInfo(1) = AgyNameBox.Text
                                        hideIt()
                                        saveAgyInfo()
                                        MessageBox.Show("Registration attempt has been successful! Thank you for using CYDERIA 2006.", "PRODUCT REGISTERED!", MessageBoxButtons.OK)
                                        Exit Sub
                                    Case Else
                                        regFailure()
                                        Exit Sub
                                End Select
                            End If
                        End If
                    End If
                End If
            End If
            'Second registration sequence
            If AGY_FinalREGTextBox.Text = "97365" And Not SubscrDate.Text = "" Then
                ' The three subscription branches differ only in the final code they accept and
                ' the level they record. A subscriber entry whose length is not six counts as a
                ' refused attempt, and at the fifth one End stops the program at once.
                If Not Len(SubscrDate.Text) = 6 Then
                    MessageBox.Show("Please enter a six digit # in the 'Subscriber #'." + ControlChars.Lf + ControlChars.Cr + "If you continue to have problems, contact us at support@vendor.example for help!", "REGISTRATION ERROR!", MessageBoxButtons.OK)
                    AgyInfo(7) = "NO"
                    AgyInfo(1) = "UNREGISTERED"
                    AGY_AgencyNameTextBox.Text = "UNREGISTERED"
                    RegAttempts = RegAttempts + 1
                    If RegAttempts >= 5 Then
                        End
                    End If
                    Exit Sub 'If the Subscriber # is not 6 characters then registration will fail
                End If
                Dim RegDateMon3 As String 'TextBox for subscriber length
                Dim RegDateYear3 As String 'TextBox for subscriber length
                ' Val reads only leading digits. The sum is turned back into text on assignment,
                ' so these strings hold the digits of the sums.
                RegDateMon3 = Val(Microsoft.VisualBasic.Left(SubscrDate.Text, 3)) + 15 'Takes the first three digits entered into the subscriber # textbox and converts it to a value, then adds a number value to it
                RegDateYear3 = Val(Mid(SubscrDate.Text, 4, 3)) + 7 ' Same as above except takes the last three digits
                Dim TempRegAgyNameCheck As Double
                Dim TempRegAgyName As String
                ' The first key is built as text by appending numbers. Because & binds looser than
                ' +, each character code gets its offset before it is appended. CDbl then turns
                ' the whole string into one number for a numeric compare with the first key box.
                TempRegAgyName = Asc(Mid(AgyNameBox.Text, 1, 1)) + 5
                TempRegAgyName = TempRegAgyName & RegDateMon3
                TempRegAgyName = TempRegAgyName & Asc(Mid(AgyNameBox.Text, 2, 1)) + 23
                TempRegAgyName = TempRegAgyName & Asc(Mid(AgyNameBox.Text, 3, 1)) + 6
                TempRegAgyName = TempRegAgyName & RegDateYear3
                TempRegAgyNameCheck = CDbl(TempRegAgyName) 'Puts the values together to create the actual key code for temp registration.
                'Checks that the created key code is exactly the key code in the keycode1 TextBox, then checks the remaining key codes the same way as the final registration
                If TempRegAgyNameCheck = AGY_REG1TextBox.Text AndAlso AgyNameREG1 = AGY_REG2TextBox.Text AndAlso _
                    AgyNameREG2 = AGY_REG3TextBox.Text AndAlso AgyNameREG3 = AGY_REG4TextBox.Text AndAlso _
                    AgyNameREG4 = AGY_REG5TextBox.Text Then
                    ' The six subscriber characters are split into three two-character pairs
                    ' joined by slashes, and that text is stored as the expiry in AgyInfo(17) and
                    ' shown in the temp date box.
                    AGY_TempRegDateTextBox.Text = Mid(SubscrDate.Text, 1, 2) + "/" + Mid(SubscrDate.Text, 3, 2) + "/" + Mid(SubscrDate.Text, 5, 2)
                    'What this does is creates a temp date registration to be checked against the users current time

                    AgyInfo(17) = AGY_TempRegDateTextBox.Text
                    ' The comparison converts the slash text to a date using the current culture's
                    ' format. A date already past refuses through regFailure, which counts an
                    ' attempt. Text that does not parse as a date throws and is only reported by
                    ' the Catch.
                    If AgyInfo(17) < Date.Now Then
                        regFailure()
                    Else
                        AgyInfo(7) = "SUBSCRIBE"
                        AGY_RegisteredTextBox.Text = "SUBSCRIBE"
                        AGY_AgencyNameTextBox.Text = AgyNameBox.Text
                        AgyInfo(1) = AgyNameBox.Text
                        hideIt()
                        saveAgyInfo()
                        MessageBox.Show("Registration attempt has been successful! Thank you for using CYDERIA 2006.", "PRODUCT REGISTERED!", MessageBoxButtons.OK)
                    End If
                Else
                    ' A mismatch in any of the five subscription key checks refuses the
                    ' registration and counts an attempt.
                    regFailure()
                    Exit Sub
                End If
            ElseIf AGY_FinalREGTextBox.Text = "44338" And Not SubscrDate.Text = "" Then
                If Not Len(SubscrDate.Text) = 6 Then
                    MessageBox.Show("Please enter a six digit # in the 'Subscriber #'." + ControlChars.Lf + ControlChars.Cr + "If you continue to have problems, contact us at support@vendor.example for help!", "REGISTRATION ERROR!", MessageBoxButtons.OK)
                    AgyInfo(7) = "NO"
                    AgyInfo(1) = "UNREGISTERED"
                    AGY_AgencyNameTextBox.Text = "UNREGISTERED"
                    RegAttempts = RegAttempts + 1
                    If RegAttempts >= 5 Then
                        End
                    End If
                    Exit Sub
                End If
                Dim RegDateMon3 As String 'TextBox for subscriber length
                Dim RegDateYear3 As String 'TextBox for subscriber length
                RegDateMon3 = Val(Microsoft.VisualBasic.Left(SubscrDate.Text, 3)) + 15
                RegDateYear3 = Val(Mid(SubscrDate.Text, 4, 3)) + 7
                Dim TempRegAgyNameCheck As Double
                Dim TempRegAgyName As String
                TempRegAgyName = Asc(Mid(AgyNameBox.Text, 1, 1)) + 5
                TempRegAgyName = TempRegAgyName & RegDateMon3
                TempRegAgyName = TempRegAgyName & Asc(Mid(AgyNameBox.Text, 2, 1)) + 23
                TempRegAgyName = TempRegAgyName & Asc(Mid(AgyNameBox.Text, 3, 1)) + 6
                TempRegAgyName = TempRegAgyName & RegDateYear3
                TempRegAgyNameCheck = CDbl(TempRegAgyName)
                If TempRegAgyNameCheck = AGY_REG1TextBox.Text AndAlso AgyNameREG1 = AGY_REG2TextBox.Text AndAlso _
                    AgyNameREG2 = AGY_REG3TextBox.Text AndAlso AgyNameREG3 = AGY_REG4TextBox.Text AndAlso _
                    AgyNameREG4 = AGY_REG5TextBox.Text Then
                    ' Same expiry handling as the first subscription branch; only the level
                    ' recorded on success differs.
                    AGY_TempRegDateTextBox.Text = Mid(SubscrDate.Text, 1, 2) + "/" + Mid(SubscrDate.Text, 3, 2) + "/" + Mid(SubscrDate.Text, 5, 2)
                    AgyInfo(17) = AGY_TempRegDateTextBox.Text
                    If AgyInfo(17) < Date.Now Then
                        regFailure()
                    Else
                        AgyInfo(7) = "SUB-UNL"
                        AGY_RegisteredTextBox.Text = "SUB-UNL"
                        AGY_AgencyNameTextBox.Text = AgyNameBox.Text
                        AgyInfo(1) = AgyNameBox.Text
                        hideIt()
                        saveAgyInfo()
                        MessageBox.Show("Registration attempt has been successful! Thank you for using CYDERIA 2006.", "PRODUCT REGISTERED!", MessageBoxButtons.OK)
                    End If
                Else
                    regFailure()
                    Exit Sub
                End If
            ElseIf AGY_FinalREGTextBox.Text = "12165" And Not SubscrDate.Text = "" Then
                If Not Len(SubscrDate.Text) = 6 Then
                    MessageBox.Show("Please enter a six digit # in the 'Subscriber #'." + ControlChars.Lf + ControlChars.Cr + "If you continue to have problems, contact us at support@vendor.example for help!", "REGISTRATION ERROR!", MessageBoxButtons.OK)
                    AgyInfo(7) = "NO"
                    AgyInfo(1) = "UNREGISTERED"
                    AGY_AgencyNameTextBox.Text = "UNREGISTERED"
                    RegAttempts = RegAttempts + 1
                    If RegAttempts >= 5 Then
                        End
                    End If
                    Exit Sub
                End If
                Dim RegDateMon3 As String 'TextBox for subscriber length
                Dim RegDateYear3 As String 'TextBox for subscriber length
                RegDateMon3 = Val(Microsoft.VisualBasic.Left(SubscrDate.Text, 3)) + 15
                RegDateYear3 = Val(Mid(SubscrDate.Text, 4, 3)) + 7
                Dim TempRegAgyNameCheck As Double
                Dim TempRegAgyName As String
                TempRegAgyName = Asc(Mid(AgyNameBox.Text, 1, 1)) + 5
                TempRegAgyName = TempRegAgyName & RegDateMon3
                TempRegAgyName = TempRegAgyName & Asc(Mid(AgyNameBox.Text, 2, 1)) + 23
                TempRegAgyName = TempRegAgyName & Asc(Mid(AgyNameBox.Text, 3, 1)) + 6
                TempRegAgyName = TempRegAgyName & RegDateYear3
                TempRegAgyNameCheck = CDbl(TempRegAgyName)
                If TempRegAgyNameCheck = AGY_REG1TextBox.Text AndAlso AgyNameREG1 = AGY_REG2TextBox.Text AndAlso _
                    AgyNameREG2 = AGY_REG3TextBox.Text AndAlso AgyNameREG3 = AGY_REG4TextBox.Text AndAlso _
                    AgyNameREG4 = AGY_REG5TextBox.Text Then
                    ' Same expiry handling as the first subscription branch; only the level
                    ' recorded on success differs.
                    AGY_TempRegDateTextBox.Text = Mid(SubscrDate.Text, 1, 2) + "/" + Mid(SubscrDate.Text, 3, 2) + "/" + Mid(SubscrDate.Text, 5, 2)
                    AgyInfo(17) = AGY_TempRegDateTextBox.Text
                    If AgyInfo(17) < Date.Now Then
                        regFailure()
                    Else
                        AgyInfo(7) = "SUB-LG"
                        AGY_RegisteredTextBox.Text = "SUB-LG"
                        AGY_AgencyNameTextBox.Text = AgyNameBox.Text
                        AgyInfo(1) = AgyNameBox.Text
                        hideIt()
                        saveAgyInfo()
                        MessageBox.Show("Registration attempt has been successful! Thank you for using CYDERIA 2006.", "PRODUCT REGISTERED!", MessageBoxButtons.OK)
                    End If
                Else
                    regFailure()
                    Exit Sub
                End If
            Else : regFailure()
                ' This branch is reached by a final code that matches neither the first sequence
                ' nor any subscription code, and by a subscription code with an empty subscriber
                ' entry. Either way it counts as a refused attempt.
                Exit Sub
            End If
        Catch ex As Exception
            ' Conversion errors from the key boxes or a short name end here. The message lacks the
            ' error prefix used elsewhere and no attempt is counted.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the bound agency record back through the table adapter. The steps must run in this
    ''' order: Validate pushes the focused control's pending value into its binding, EndEdit commits
    ''' the current row into WELDEFENDataSet.AgencyInfo, and only then can Update see the change.
    ''' Errors are shown here and not passed on, so callers carry on as if the save succeeded.
    ''' </summary>
    Private Sub saveAgyInfo()
        Try
            Me.Validate()
            Me.AgencyInfoBindingSource.EndEdit()
            Me.AgencyInfoTableAdapter.Update(Me.WELDEFENDataSet.AgencyInfo)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Only the expense connection string setting and the two boxes change here. K9ExpensePath
    ''' keeps its value, and btnCompactExpense passes that path along.
    ''' </summary>
    Private Sub btnExpenseBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpenseBrowse.Click
        Try
            OpenFileDialog1.Title = "Select an appropriate Expense database file"
            OpenFileDialog1.DefaultExt = "mdb"
            OpenFileDialog1.Filter = "mdb files (*.mdb)|*.mdb|All files (*.*)|*.*"
            OpenFileDialog1.InitialDirectory = My.Settings.defaultDataRoot
            OpenFileDialog1.FileName = "K9Expense.mdb"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The chosen file goes into the connection string unchanged, so TextBox4 and
                ' TextBox3 name the same file.
                Dim k9ConnectString As String = "Provider=Microsoft.JET.OLEDB.4.0;data source=" & (OpenFileDialog1.FileName) & ";" & "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
                TextBox4.Text = k9ConnectString
                TextBox3.Text = (OpenFileDialog1.FileName)
                My.Settings.K9ExpenseConnString = k9ConnectString
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Points both expense settings at K9Expense.mdb in defaultDataRoot; for example, "D:\Data"
    ''' gives "D:\Data\K9Expense.mdb". The file is not checked for existence and the text boxes on
    ''' the form are left as they are.
    ''' </summary>
    Private Sub btnDefaultExpensePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultExpensePath.Click
        ' This read is outside the Try, so an error here is not shown by this handler's message
        ' box.
        Dim k9defaultData As String = My.Settings.defaultDataRoot
        Try

            My.Settings.K9ExpenseConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & (k9defaultData) & "\K9Expense.mdb;" & "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
            My.Settings.K9ExpensePath = (k9defaultData) & "\K9Expense.mdb"
            My.Settings.Save()
            MessageBox.Show("Database path has been set to the default database.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCompactExpense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompactExpense.Click
        Try
            ' Both settings are read at the moment of the click, so a change made by the buttons
            ' above is used at once.
            compactSelDB(My.Settings.K9ExpenseConnString, My.Settings.K9ExpensePath)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Creates a trainee database in four steps. It makes a folder named after the K-9 inside a
    ''' per-year folder and copies the blank database into it. If the user agrees, it switches the
    ''' program to that copy, seeds a login, a K-9 record and the selection lists, and opens the K-9
    ''' form.
    ''' </summary>
    Private Sub btnNewKpDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewKpDb.Click
        ' Formatting to the short date and converting back drops the time of day. Both steps use
        ' the current culture.
        Dim curDateAdded As Date = CDate(Format(Date.Now, "Short date"))
        Dim ProfilePass As String = "UNREGISTERED"
        Dim k9ConnectString As String
        Dim FinalPath As String
        Dim FolderName As String
        ' This is read before any setting changes, so TrainerDefaultLists later copies the lists
        ' from the database that was in use when the button was pressed.
        Dim oldDBPath As String = My.Settings.DBPath

        ' On Windows this is the program-files folder, then the four-digit current year, then a
        ' trailing backslash. Elsewhere localFolder moves it under the user's home.
        Dim DataFolder As String = localFolder("C:\Program files\K-9 Trainers Files") & "\" & Format(Date.Now, "yyyy") & "\"
        Try

            Dim PromptString As String
            PromptString = "Enter a unique K-9 name with no spaces (Ex: Arco). CYDERIA 2006 will create a special folder for this K-9 or K-9 Team."
            Dim DialogTitle As String = "New database name  "
            FolderName = InputBox(PromptString, DialogTitle)
            ' InputBox also returns an empty string on Cancel, so cancelling takes this path too.
            If FolderName = "" Then
                MessageBox.Show("Please enter a name for this database that will help you associate the data with the K-9 later.", "Naming error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            FinalPath = DataFolder & FolderName
            ' An existing folder stops the whole action, so each name can be used once per year
            ' folder.
            If Not IO.Directory.Exists(DataFolder & FolderName.ToString) Then
                IO.Directory.CreateDirectory(DataFolder & FolderName.ToString)
            Else
                MessageBox.Show("A folder bearing this name already exists. Please perform this action again using a different name. You can add an identifier to the name such as 'ARGO001' as well.", "**Database already exists**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' A ClickOnce install takes the blank database from its data directory; any other run
            ' takes it from the folder the program started in. Either way the copy is named after
            ' the folder, for example "Arco\Arco.mdb".
            If ApplicationDeployment.IsNetworkDeployed Then 'Is CYDERIA 2006 deployed through ClickOnce?
                If Not IO.File.Exists(DataFolder & FolderName.ToString & "\WELDEFEN.mdb") Then
                    Dim MainDB As String = ApplicationDeployment.CurrentDeployment.DataDirectory & "\BlankWELDEFEN.mdb"
                    ' File.Copy throws if the blank database is missing. The Catch then reports
                    ' it, with the new folder already created.
                    IO.File.Copy(MainDB, DataFolder & FolderName.ToString & "\" & FolderName.ToString & ".mdb")
                    MessageBox.Show("Data folder and database created successfully at " & DataFolder & FolderName.ToString & "\" & FolderName.ToString & ".mdb.", "**Operation successful**", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else ' If CYDERIA 2006 is run from either design mode or local PC then copy the database from the startup path.
                If Not IO.File.Exists(DataFolder & FolderName.ToString & "\WELDEFEN.mdb") Then
                    Dim MainDB As String = Application.StartupPath & "\BlankWELDEFEN.mdb"
                    IO.File.Copy(MainDB, DataFolder & FolderName.ToString & "\" & FolderName.ToString & ".mdb")
                    MessageBox.Show("Data folder and database created successfully at " & DataFolder & FolderName.ToString & "\" & FolderName.ToString & ".mdb.", "**Operation successful**", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If
            End If

            Dim NewProfilePrompt As DialogResult
            ' No is the default button. Answering No leaves the new folder and copy in place and
            ' the settings unchanged.
            NewProfilePrompt = MessageBox.Show("Would you like to connect to this database now, copy your User Profile to the new database and create a new K-9 profile for this new K-9? The system can perform these actions automatically for you.", "**Profile Creation Assistant**", _
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If NewProfilePrompt = Windows.Forms.DialogResult.Yes Then
                'Database is defaulted by local machine location. Database path and string must be changed.
                k9ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & (FinalPath) & "\" & (FolderName) & ".mdb;" & "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
                txtDBPath.Text = k9ConnectString
                My.Settings.K9ConnString = k9ConnectString
                My.Settings.DBPath = FinalPath & "\" & FolderName & ".mdb"
                My.Settings.Save()
                ' This call comes after the new settings are saved and before K9Connection is used
                ' by the inserts below.
                connectToDB() 'Make sure new database connection happens before continuing.
                Dim InitACmd As New OleDb.OleDbCommand
                InitACmd.Connection = (K9Connection)
                'Transfer Account Login Information from old DB to the new database
                InitACmd.CommandText = "insert into handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9, Handler_LastLog) values(?,?,?,2,?,?)"
                ' OleDb matches ? placeholders by position, not by name, so these calls must stay
                ' in the column order of the INSERT; Acct_Level is the literal 2 in the SQL. If
                ' turns an AgyInfo entry that is Nothing into an empty string.
                InitACmd.Parameters.AddWithValue("@Handler_Info", If(AgyInfo(3), ""))
                InitACmd.Parameters.AddWithValue("@Acct_Username", If(AgyInfo(2), ""))
                InitACmd.Parameters.AddWithValue("@Acct_Pass", If(AgyInfo(0), ""))
                InitACmd.Parameters.AddWithValue("@Handler_DefaultK9", FolderName)
                InitACmd.Parameters.AddWithValue("@Handler_LastLog", CStr(curDateAdded))
                Dim NewAddedRows As Integer = InitACmd.ExecuteNonQuery()
                ' Parameters are cleared before each new statement so it sees only its own values.
                InitACmd.Parameters.Clear()
                InitACmd.CommandText = "insert into k9info (K9_Name) values(?)"
                InitACmd.Parameters.AddWithValue("@K9_Name", FolderName)
                NewAddedRows = InitACmd.ExecuteNonQuery()
                InitACmd.Parameters.Clear()
                ' This statement has no parameters. It sets AGY_Uses on every agency row in the
                ' new database still named UNREGISTERED.
                InitACmd.CommandText = "UPDATE AgencyInfo SET AGY_Uses = 1 WHERE AGY_AgencyName = 'UNREGISTERED'; "
                NewAddedRows = InitACmd.ExecuteNonQuery()
                ' The connection is closed before TrainerDefaultLists, which opens its own
                ' connection to the old database and inserts into the path now held in DBPath.
                K9Connection.Close()
                TrainerDefaultLists(oldDBPath) 'Insert master lists into the new database so user can begin with these options right away.
                Dim newK9 As New K9info
                ' The new K-9 form opens inside the main window as an MDI child.
                newK9.MdiParent = K9Main
                newK9.Show()
                newK9.WindowState = FormWindowState.Maximized
                MessageBox.Show("Please complete the remaining information for the new K-9. When you are finished, you can begin entering training records for the new K-9.", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Closing raises FormClosing, which checks the registration box and saves the
                ' agency record.
                Me.Close()
            Else : Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
