' Edits a local people database of names and their addresses and hands a chosen person back to
' whichever form opened it. Names_Load makes sure the database file exists and points every table
' adapter at it. The search buttons and Names_Shown fill the person table and the address table,
' and the address list is narrowed to the current person by a filter that is reset whenever the
' person changes. Edits stay in the dataset until the save handler writes them; that handler also
' runs on closing, before adding a first address, and after a grid deletion. The shared InfoPass
' value picks the destination form when the user accepts, and it also picks the exit behaviour.
Imports System.Data.OleDb
Public Class Names
    ''' <summary>
    ''' Closing by any route saves through the save button, so the save handler's rules decide what
    ''' is written. Nothing sets e.Cancel, so the form still closes when saving fails and the error
    ''' is only shown.
    ''' </summary>
    Private Sub Names_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            ' PerformClick runs the handler synchronously, so pending rows are written before the
            ' form and its dataset go away.
            TblMainBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            ' Deal with exception...
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(Names_FormClosing)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Load must finish before Names_Shown, which runs the first queries through the connection
    ''' strings set here.
    ''' </summary>
    Private Sub Names_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The name database sits beside the main database: its folder is taken from the DBPath
        ' setting and the file name is appended.
        Dim path As String = System.IO.Path.GetDirectoryName((My.Settings.DBPath))
        Dim NbPath As String = path & "\NameBase.mdb"
        ' If the copy or any later step throws, the handler skips the rest of Load, shows the
        ' error, and the adapters keep whatever connection they already had.
        Try
            Call hideInfoBar()
            ' The copy happens only on the first run, when no file is there yet. Once the file
            ' exists, the saved NBConnStr setting is used as it stands.
            If System.IO.File.Exists(NbPath) = False Then
                ' A network-deployed install ships the database in its deployment data folder, and
                ' a plain install ships it next to the executable. File.Copy throws if the
                ' template is missing, or if the target appears between the check and the copy.
                If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
                    System.IO.File.Copy(System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\" & "NameBase.mdb", NbPath)
                Else
                    System.IO.File.Copy(Application.StartupPath & "\" & "NameBase.mdb", NbPath)
                End If
                'Change the connection string for namebase
                My.Settings.NBConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & NbPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                ' Saving the settings here means later runs skip the copy and connect to the same
                ' file.
                My.Settings.NbDbPath = NbPath
                My.Settings.Save()
            End If
            ' All three adapters, the report adapter included, must share one connection string so
            ' that reads and writes hit the same file.
            NameTableTableAdapter.Connection.ConnectionString = My.Settings.NBConnStr
            AddressTableAdapter.Connection.ConnectionString = My.Settings.NBConnStr
            TblMainTableAdapter.Connection.ConnectionString = My.Settings.NBConnStr
            ' Mono's BindingSource does not follow the relation tblMainAddress, so the addresses are
            ' bound to their table and filtered by the current person (TblMainBindingSource_CurrentItemChanged).
            AddressBindingSource.DataMember = ""
            ' The address source now lists every address row, and the CurrentItemChanged handler
            ' narrows it to one person.
            AddressBindingSource.DataSource = DsNameBase.Address
            keepBoxValues(TblMainBindingSource, AddressBindingSource)
            raiseCurrentChanged(TblMainBindingSource)
            Call InitializeDataGridView(TblMainDataGridView)
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
            K9Main.lblStatus.Text = "LE NameBase names."
            K9Main.lblStatus.ForeColor = Color.Blue
            ' Publishes this instance through frmNameLookup so that code outside this class can
            ' reach the open lookup form.
            frmNameLookup = Me
        Catch ex As Exception
            ' Deal with exceptions...
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(Names_Load)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The order matters. Validate commits the focused box, the bound values are pushed into the
    ''' rows, and EndEdit ends the pending edits. Only then do the adapters send the inserts,
    ''' updates and deletions to the database.
    ''' </summary>
    Private Sub TblMainBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblMainBindingNavigatorSaveItem.Click
        Try
            ' Nothing is written when a name row is shown with both the last and first name boxes
            ' empty. With no name row shown (the last one deleted), the pending deletions are written.
            If Main_LastNameTextBox.Text <> "" Or Main_FirstNameTextBox.Text <> "" Or TblMainBindingSource.Count = 0 Then
                ' Validate the last name ans first name field. This lets a data check then goes the to update code
                Me.Validate()
                ' Takes over what code, LookUp and CityLookup wrote into the bound boxes.
                writeBoundValues(Me.TblMainBindingSource)
                ' This pass also takes over values that code wrote into the address boxes.
                writeBoundValues(Me.AddressBindingSource)
                Me.TblMainBindingSource.EndEdit()
                ' Person rows are written before address rows, so a new person is stored before
                ' the address rows that carry its Main_ID.
                Me.TblMainTableAdapter.Update(Me.DsNameBase.tblMain)

                ' Address changes are written even when no person row changed, as long as the name
                ' check above passed.
                Me.AddressBindingSource.EndEdit()
                Me.AddressTableAdapter.Update(Me.DsNameBase.Address)
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(TblMainBindingNavigatorSaveItem_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The removal only changes the dataset. The database loses the row at the next save, for
    ''' example on closing.
    ''' </summary>
    Private Sub btnDeleteAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteAddress.Click
        Try
            ' The default button is No (Button2), so pressing Enter does not delete.
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If result = Windows.Forms.DialogResult.Yes Then
                ' Remove the record...
                AddressBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnDeleteAddress_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' A person gets a new address only when the filtered address list is empty. With an address
    ''' already present, the handler only unlocks the boxes for editing.
    ''' </summary>
    Private Sub btnAddAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddAddress.Click
        Try
            If AddressBindingSource.Count = 0 And TblMainBindingSource.Count > 0 Then
                ' The save runs first, so the person being shown is stored before its new address
                ' row is created.
                TblMainBindingNavigatorSaveItem.PerformClick()
                ' AddNew makes the new row current in the address boxes, so the values written
                ' below land in that row.
                AddressBindingSource.AddNew()
                ' Each address gets a fresh GUID as its key; no counter or database sequence is
                ' used.
                Dim addressIdInput As String = Guid.NewGuid.ToString
                Address_IDTextBox.Text = addressIdInput
                ' The stamp is today's date in the machine's short date format, for example
                ' 3/4/2024 under US settings.
                Address_StampTextBox.Text = Format(Now(), "Short Date")
                Address_TypeTextBox.Text = "Primary address"
                ' Copying the person's ID into the address's Main_ID box links the row to that
                ' person. This is the same value the address filter matches on.
                Main_IDTextBox1.Text = Main_IDTextBox.Text
            End If
            If TblMainBindingSource.Count > 0 Then
                AddressEnable()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnAddAddress_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The new row's key is a GUID written into the ID box. The name boxes are then unlocked so the
    ''' user can type into the new row.
    ''' </summary>
    Private Sub btnAddName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddName.Click
        Try
            addCurrentRow(TblMainBindingSource)
            Dim idInput As String = Guid.NewGuid.ToString
            Main_IDTextBox.Text = idInput
            enableMain()
            Main_LastNameTextBox.Focus()
            ' Whatever the user typed in the search box becomes the new last name, which saves
            ' retyping a name that was not found.
            If txtNameSelect.Text <> "" And IsDBNull(txtNameSelect.Text) = False Then
                Main_LastNameTextBox.Text = txtNameSelect.Text
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnAddName_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same confirmation as the address delete. The removal reaches the database only when the save
    ''' handler next runs.
    ''' </summary>
    Private Sub btnDeleteName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteName.Click
        Try
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If result = Windows.Forms.DialogResult.Yes Then
                ' Remove the record...
                TblMainBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnDeleteName_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks the person boxes for editing. LockAll relocks them, and so does every move to
    ''' another person.
    ''' </summary>
    Private Sub enableMain()
        Try
            Main_LastNameTextBox.Enabled = True
            Main_FirstNameTextBox.Enabled = True
            Main_MiddleNameTextBox.Enabled = True
            Main_SurnameTextBox.Enabled = True
            Main_DOBTextBox.Enabled = True
            Main_SSNTextBox.Enabled = True
            Main_GenderComboBox.Enabled = True
            Main_RaceComboBox.Enabled = True
            Main_HgtTextBox.Enabled = True
            Main_WgtTextBox.Enabled = True
            Main_EyeColorComboBox.Enabled = True
            Main_HairColorComboBox.Enabled = True
            ' The age box is enabled but read-only because its value is always computed from the
            ' date of birth.
            txtAge.Enabled = True
            txtAge.ReadOnly = True
            Main_LastNameTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(enableMain)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks only the address boxes. The person boxes keep whatever state they are in.
    ''' </summary>
    Private Sub AddressEnable()
        Try
            Address_Address1TextBox.Enabled = True
            Address_Address2TextBox.Enabled = True
            Address_CityComboBox.Enabled = True
            Address_StateComboBox.Enabled = True
            Address_ZipTextBox.Enabled = True
            Address_Address1TextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(AddressEnable)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the state list from the statetable of the main database (K9Connection), not from the
    ''' name database. Each distinct non-null abbreviation is listed once, in whatever order the
    ''' query returns.
    ''' </summary>
    Private Sub fillStateList()
        Try
            Address_StateComboBox.Items.Clear()
            ' ExecuteReader needs an open connection, so this call must leave K9Connection open.
            connectToDB()
            Dim OleDbCmd1 As New OleDbCommand
            OleDbCmd1.Connection = K9Connection
            OleDbCmd1.CommandText = ("Select DISTINCT abbreviation FROM statetable WHERE (((abbreviation) Is Not Null)) ")
            Dim OleDbDR As OleDbDataReader = OleDbCmd1.ExecuteReader
            While OleDbDR.Read = True
                Address_StateComboBox.Items.Add(OleDbDR("abbreviation"))
            End While
            OleDbDR.Close()
            K9Connection.Close()
            If OleDbCmd1 IsNot Nothing Then
                OleDbCmd1.Dispose()
            End If
            If OleDbDR IsNot Nothing AndAlso Not OleDbDR.IsClosed Then
                OleDbDR.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally block runs on success and on failure. It closes the shared connection if
            ' it is still open and then disposes it.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub
    Private Sub btnEditName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditName.Click
        Try
            enableMain()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnEditName_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' A non-empty city is passed to the lookup dialog through the shared Gpass value. An empty box
    ''' leaves Gpass as it was.
    ''' </summary>
    Private Sub CityLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CityLookup.Click
        Try
            If Address_CityComboBox.Text <> "" And IsDBNull(Address_CityComboBox.Text) = False Then
                Gpass = Address_CityComboBox.Text
            End If
            Dim CityLookup As CityLookup = New CityLookup
            ' ShowDialog blocks until the lookup closes, so anything the lookup writes back is in
            ' place when this handler returns.
            CityLookup.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(CityLookup_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' A double-click on a grid row does the same as Accept. InfoPass names the form that opened
    ''' this lookup, and the values shown go into that form. An unknown InfoPass copies nothing, but
    ''' the form still closes.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click, TblMainDataGridView.DoubleClick
        Try
            Dim currInfoPass As String = InfoPass
            Select Case currInfoPass
                Case "Suspects"
                    frmSuspects.SUS_LastTextBox.Text = Main_LastNameTextBox.Text
                    frmSuspects.SUS_FirstTextBox.Text = Main_FirstNameTextBox.Text
                    frmSuspects.SUS_MiddleTextBox.Text = Main_MiddleNameTextBox.Text
                    frmSuspects.SUS_DOBTextBox.Text = Main_DOBTextBox.Text
                    frmSuspects.SUS_SSNTextBox.Text = Main_SSNTextBox.Text
                    frmSuspects.SUS_HGTTextBox.Text = Main_HgtTextBox.Text
                    frmSuspects.SUS_WGTTextBox.Text = Main_WgtTextBox.Text
                    ' The Suspects form is switched to its second tab while the address values are
                    ' written, and then back to its first tab.
                    frmSuspects.TabControl1.SelectedTab = frmSuspects.TabPage2
                    frmSuspects.SUS_AddressTextBox.Text = Address_Address1TextBox.Text
                    frmSuspects.SUS_CityTextBox.Text = Address_CityComboBox.Text
                    frmSuspects.SUS_StateTextBox.Text = Address_StateComboBox.Text
                    frmSuspects.SUS_ZipTextBox.Text = Address_ZipTextBox.Text
                    frmSuspects.TabControl1.SelectedTab = frmSuspects.TabPage1
                Case "Cites"
                    Dim strLast As String = Main_LastNameTextBox.Text
                    Dim strFirst As String = Main_FirstNameTextBox.Text
                    Dim strMiddle As String = Main_MiddleNameTextBox.Text
                    ' Names are joined as "Last,First Middle". For example, Lee, Ann and Marie
                    ' give "Lee,Ann Marie". An empty middle name leaves a trailing space.
                    Dim fullName As String = strLast & "," & strFirst & " " & strMiddle
                    frmCite.Select()
                    frmCite.Focus()
                    frmCite.Cite_NameTextBox.Text = fullName
                Case "UOF"
                    Dim strLast As String = Main_LastNameTextBox.Text
                    Dim strFirst As String = Main_FirstNameTextBox.Text
                    Dim strMiddle As String = Main_MiddleNameTextBox.Text
                    Dim fullName As String = strLast & "," & strFirst & " " & strMiddle
                    frmUOF.Select()
                    frmUOF.Focus()
                    frmUOF.TabControl1.SelectedTab = frmUOF.TabPage2
                    frmUOF.UOF_SubjectTextBox.Text = fullName
                    frmUOF.UOF_SubjDOBTextBox.Text = Main_DOBTextBox.Text
                    frmUOF.UOF_SubjSocTextBox.Text = Main_SSNTextBox.Text
                    frmUOF.UOF_SubjAddressTextBox.Text = Address_Address1TextBox.Text
                    frmUOF.UOF_SubjCityTextBox.Text = Address_CityComboBox.Text
                    frmUOF.UOF_SubjStateTextBox.Text = Address_StateComboBox.Text
                    frmUOF.UOF_SubjZipTextBox.Text = Address_ZipTextBox.Text
                    frmUOF.UOF_SubjGenderComboBox.Text = Main_GenderComboBox.Text
                    frmUOF.UOF_SubjAgeTextBox.Text = txtAge.Text
                ' The vehicle owner box takes at most 25 characters, so the name is shortened in
                ' steps until it fits. First the middle name becomes an initial, then only the
                ' first initial is kept, and as a last resort the text is cut to 24 characters and
                ' a period is added.
                Case "VehicleOwner"
                    Dim strLast As String = Main_LastNameTextBox.Text
                    Dim strFirst As String = Main_FirstNameTextBox.Text
                    Dim strMiddle As String = Main_MiddleNameTextBox.Text
                    Dim fullName As String = strLast & "," & strFirst & " " & strMiddle
                    frmCite.Select()
                    frmCite.Focus()
                    ' Worked case: Montgomery-Smith, Alexander, James gives 32 characters. The
                    ' next step gives "Montgomery-Smith,AlexanderJ." at 28, which is still too
                    ' long. The step after gives "Montgomery-Smith,A." at 19, which is used.
                    If Len(fullName) > 25 Then
                        fullName = strLast & "," & strFirst & Mid(strMiddle, 1, 1) & "."
                        If Len(fullName) > 25 Then
                            fullName = strLast & "," & Mid(strFirst, 1, 1) & "."
                            If Len(fullName) > 25 Then
                                ' Only a last name of 23 characters or more reaches this step. The
                                ' result is then always exactly 25 characters.
                                fullName = Mid(fullName, 1, 24) & "."
                            End If
                        End If
                    End If
                    frmVehicles.VEH_OwnerTextBox.Text = fullName
                ' Same shortening to 25 characters as for the owner, written into the
                ' other-operator box of the vehicles form.
                Case "VehicleOperator"
                    Dim strLast As String = Main_LastNameTextBox.Text
                    Dim strFirst As String = Main_FirstNameTextBox.Text
                    Dim strMiddle As String = Main_MiddleNameTextBox.Text
                    Dim fullName As String = strLast & "," & strFirst & " " & strMiddle
                    frmCite.Select()
                    frmCite.Focus()
                    If Len(fullName) > 25 Then
                        fullName = strLast & "," & strFirst & Mid(strMiddle, 1, 1) & "."
                        If Len(fullName) > 25 Then
                            fullName = strLast & "," & Mid(strFirst, 1, 1) & "."
                            If Len(fullName) > 25 Then
                                fullName = Mid(fullName, 1, 24) & "."
                            End If
                        End If
                    End If
                    frmVehicles.VEH_OtherOperatorTextBox.Text = fullName
                ' The BOLO form gets the shortened name, every descriptive field, and the address,
                ' which is joined into its notes box.
                Case "Bolo"
                    Dim strLast As String = Main_LastNameTextBox.Text
                    Dim strFirst As String = Main_FirstNameTextBox.Text
                    Dim strMiddle As String = Main_MiddleNameTextBox.Text
                    Dim fullName As String = strLast & "," & strFirst & " " & strMiddle
                    frmBolo.Select()
                    frmBolo.Focus()
                    If Len(fullName) > 25 Then
                        fullName = strLast & "," & strFirst & Mid(strMiddle, 1, 1) & "."
                        If Len(fullName) > 25 Then
                            fullName = strLast & "," & Mid(strFirst, 1, 1) & "."
                            If Len(fullName) > 25 Then
                                fullName = Mid(fullName, 1, 24) & "."
                            End If
                        End If
                    End If
                    frmBolo.Bolo_NameTextBox.Text = fullName
                    frmBolo.Bolo_DOBTextBox.Text = Main_DOBTextBox.Text
                    frmBolo.Bolo_SSNTextBox.Text = Main_SSNTextBox.Text
                    frmBolo.Bolo_GenderTextBox.Text = Main_GenderComboBox.Text
                    frmBolo.Bolo_RaceTextBox.Text = Main_RaceComboBox.Text
                    frmBolo.Bolo_HgtTextBox.Text = Main_HgtTextBox.Text
                    frmBolo.Bolo_WgtTextBox.Text = Main_WgtTextBox.Text
                    frmBolo.Bolo_EyeColorTextBox.Text = Main_EyeColorComboBox.Text
                    frmBolo.Bolo_HairColorTextBox.Text = Main_HairColorComboBox.Text
                    ' Address parts are joined with single spaces, for example "12 Oak St
                    ' Springfield IL". Empty parts leave extra spaces.
                    frmBolo.Bolo_NotesTextBox.Text = Address_Address1TextBox.Text & " " & Address_CityComboBox.Text & " " & Address_StateComboBox.Text
            End Select
            ' Closing runs FormClosing, which saves pending edits after the values have been
            ' handed over.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnAccept_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads every person and every address. The CurrentItemChanged filter then narrows the
    ''' addresses to the current person.
    ''' </summary>
    Private Sub btnViewAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewAll.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Me.TblMainTableAdapter.Fill(Me.DsNameBase.tblMain)
            Me.AddressTableAdapter.Fill(Me.DsNameBase.Address)
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnViewAll_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Exit and Close share this handler. Only a lookup opened from the main window restores that
    ''' window's menu, panel width and status text before closing.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, btnClose.Click
        Try
            Select Case InfoPass
                Case "Main"
                    K9Main.Panel1.Width = 200
                    K9Main.lblStatus.Text = "Select a task from the menu... "
                    K9Main.MnuStripMain.Visible = True
                    K9Main.lblStatus.ForeColor = Color.Blue
            End Select
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnExit_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs once the form is visible. The lists are filled first, then the prefill query matching
    ''' how the form was opened runs, and only then is the empty-list question asked.
    ''' </summary>
    Private Sub Names_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Call fillStateList()
            Call fillCityList()
            If InfoPass = "Main" And txtNameSelect.Text <> "" Then
                ' The search text is wrapped in % wildcards for a LIKE match. For example, "smi"
                ' becomes "%smi%" and matches Smith or Nesmith.
                Me.TblMainTableAdapter.FillBySelection(Me.DsNameBase.tblMain, "%" & txtNameSelect.Text & "%")
                Me.AddressTableAdapter.Fill(Me.DsNameBase.Address)
            End If
            If InfoPass = "Suspects" Then
                ' A suspect is looked up only when its last, first and middle names are all
                ' filled. Otherwise the list stays as it was.
                If frmSuspects.SUS_LastTextBox.Text <> "" And frmSuspects.SUS_FirstTextBox.Text <> "" And frmSuspects.SUS_MiddleTextBox.Text <> "" Then
                    Me.TblMainTableAdapter.FillBySusName(Me.DsNameBase.tblMain, frmSuspects.SUS_LastTextBox.Text, frmSuspects.SUS_FirstTextBox.Text, frmSuspects.SUS_MiddleTextBox.Text)
                    Me.AddressTableAdapter.Fill(Me.DsNameBase.Address)
                End If
            End If
            Panel1.Visible = False
            Panel2.Visible = False
            ' With no person showing, the user is offered a new entry. Agreeing runs the Add Name
            ' handler as if its button were clicked.
            If TblMainBindingSource.Count = 0 Then
                Dim msgboxAnswer As String
                msgboxAnswer = MessageBox.Show("There are currently no Name Entries showing. Would you like to create a new Name Entry now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If msgboxAnswer = vbYes Then

                    btnAddName.PerformClick()
                End If
            End If
            ' Counts the files for the person now current. With no person, the count uses the
            ' empty ID box.
            countItems()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(Names_Shown)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the city list from cities already stored in the name database's Address table,
    ''' distinct and sorted. A city never entered before does not appear.
    ''' </summary>
    Private Sub fillCityList()
        Try
            Address_CityComboBox.Items.Clear()
            ' The query runs on NameBaseConnection, which ConnectToNB must leave open. The Finally
            ' block below closes and disposes it.
            ConnectToNB()
            Dim OleDbCmd1 As New OleDbCommand
            OleDbCmd1.Connection = NameBaseConnection
            OleDbCmd1.CommandText = ("Select DISTINCT Address_City FROM Address WHERE (((Address_City) Is Not Null))ORDER BY Address_City; ")
            Dim OleDbDR As OleDbDataReader = OleDbCmd1.ExecuteReader
            While OleDbDR.Read = True
                Address_CityComboBox.Items.Add(OleDbDR(StrConv("Address_City", VbStrConv.ProperCase)))
            End While
            OleDbDR.Close()
            NameBaseConnection.Close()
            If OleDbCmd1 IsNot Nothing Then
                OleDbCmd1.Dispose()
            End If
            If OleDbDR IsNot Nothing AndAlso Not OleDbDR.IsClosed Then
                OleDbDR.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If NameBaseConnection IsNot Nothing Then
                If NameBaseConnection.State = ConnectionState.Open Then
                    NameBaseConnection.Close()
                End If
                NameBaseConnection.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Locks every person and address box and moves focus to the search box. This runs on each
    ''' change of position, so editing always needs Add or Edit again.
    ''' </summary>
    Private Sub LockAll()
        Try
            Main_LastNameTextBox.Enabled = False
            Main_FirstNameTextBox.Enabled = False
            Main_MiddleNameTextBox.Enabled = False
            Main_SurnameTextBox.Enabled = False
            Main_DOBTextBox.Enabled = False
            Main_SSNTextBox.Enabled = False
            Main_GenderComboBox.Enabled = False
            Main_RaceComboBox.Enabled = False
            Main_HgtTextBox.Enabled = False
            Main_WgtTextBox.Enabled = False
            Main_EyeColorComboBox.Enabled = False
            Main_HairColorComboBox.Enabled = False
            txtAge.Enabled = False
            Address_Address1TextBox.Enabled = False
            Address_Address2TextBox.Enabled = False
            Address_CityComboBox.Enabled = False
            Address_StateComboBox.Enabled = False
            Address_ZipTextBox.Enabled = False
            txtNameSelect.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(LockAll)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Mono raises the binding source's events before its bound boxes show the new current person.
    ''' </summary>
    Private Sub showCurrent()
        ' An empty list has no current row to read, so the loop is skipped.
        If TblMainBindingSource.Count = 0 Then Exit Sub
        For Each b As Binding In TblMainBindingSource.CurrencyManager.Bindings
            ' ReadValue copies the current row's field into the bound control, so the boxes
            ' already show the new person when the code below reads them.
            b.ReadValue()
        Next
    End Sub
    Private Sub TblMainBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMainBindingSource.CurrentChanged
        Try
            showCurrent()
            ' The age is recomputed only when the date-of-birth box holds a valid date. Otherwise
            ' txtAge keeps its previous text.
            If IsDate(Main_DOBTextBox.Text) Then
                txtAge.Text = GetAge(CDate(Format(Main_DOBTextBox.Text, "Short date")), #1/1/1700#)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(TblMainBindingSource_CurrentChanged)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The addresses follow the person shown (see Names_Load). The boxes of a list left empty are
    ''' emptied by keepBoxValues.
    ''' </summary>
    Private Sub TblMainBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMainBindingSource.CurrentItemChanged
        Try
            Dim mainId As String = ""
            ' With no current person, the ID stays empty and the filter "Main_ID = ''" shows no
            ' addresses.
            If TblMainBindingSource.Current IsNot Nothing Then mainId = TblMainBindingSource.Current("Main_ID").ToString
            ' The filter is assigned only when it differs, so the address list is not re-filtered,
            ' and its position reset, on every item change of the same person.
            If AddressBindingSource.Filter <> "Main_ID = '" & mainId & "'" Then AddressBindingSource.Filter = "Main_ID = '" & mainId & "'"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(TblMainBindingSource_CurrentItemChanged)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Moving to another person relocks all boxes, which keeps edits from landing on the wrong row.
    ''' </summary>
    Private Sub TblMainBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMainBindingSource.PositionChanged
        Try
            Call LockAll()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(TblMainBindingSource_PositionChanged)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub TblMainDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles TblMainDataGridView.UserDeletedRow
        Try
            TblMainBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Answering No cancels the grid deletion and the row stays. Yes lets it go ahead, and
    ''' UserDeletedRow then saves at once.
    ''' </summary>
    Private Sub TblMainDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles TblMainDataGridView.UserDeletingRow
        Try
            Dim currChoice As String = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' MessageBox.Show returns a DialogResult, and vbNo compares equal to DialogResult.No.
            If currChoice = vbNo Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("(CYDERIA Error) " + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The button's own text serves as its state, toggling between showing and hiding the report.
    ''' Any other text does nothing.
    ''' </summary>
    Private Sub btnNameReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNameReport.Click
        Try
            Select Case btnNameReport.Text
                Case "View Report"
                    ' The report data is filled for the current person's ID only, right before the
                    ' viewer refreshes.
                    Me.NameTableTableAdapter.Fill(Me.DsTngReport.NameTable, Main_IDTextBox.Text)
                    Me.ReportViewer1.RefreshReport()
                    ReportViewer1.Visible = True
                    ReportViewer1.BringToFront()
                    btnNameReport.Text = "Close Report"
                    btnNameReport.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                Case "Close Report"
                    ReportViewer1.Visible = False
                    btnNameReport.Text = "View Report"
                    btnNameReport.DisplayStyle = ToolStripItemDisplayStyle.Image
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' RadioButton1 selects a last-name search and any other choice a first-name search. Both wrap
    ''' the text in % wildcards and reload all addresses for the filter to narrow.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim checkedValue As Boolean = True
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim byLastName As Boolean = RadioButton1.Checked
            Select Case byLastName
                Case False
                    Me.TblMainTableAdapter.FillByFirstName(Me.DsNameBase.tblMain, "%" & txtNameSelect.Text & "%")
                    Me.AddressTableAdapter.Fill(Me.DsNameBase.Address)
                ' checkedValue is always True, so this branch handles the checked case.
                Case checkedValue
                    Me.TblMainTableAdapter.FillBySelection(Me.DsNameBase.tblMain, "%" & txtNameSelect.Text & "%")
                    Me.AddressTableAdapter.Fill(Me.DsNameBase.Address)
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on failure, so the wait cursor never stays on after a search.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Only relabels the search box to match the chosen field. Any error here is ignored.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            If RadioButton2.Checked Then
                GroupBox1.Text = "Enter First Name to fill Names list"
            Else : GroupBox1.Text = "Enter Last Name to fill Names list"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Leaving the date-of-birth box refreshes the age with the same rule as a change of person.
    ''' </summary>
    Private Sub Main_DOBTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_DOBTextBox.Leave
        Try
            If IsDate(Main_DOBTextBox.Text) Then
                txtAge.Text = GetAge(CDate(Format(Main_DOBTextBox.Text, "Short date")), #1/1/1700#)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(Main_DOBTextBox)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Main_HgtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_HgtTextBox.Leave
        Try
            ' IsNumeric rejects empty text as well as mixed text. For example, "506" passes, while
            ' "" and "5'6" both raise the warning.
            If Not IsNumeric(Main_HgtTextBox.Text) Then
                warnOnLeave(Main_HgtTextBox, "Height field must be numeric values only Ex: '506' for 5 foot 6 inches", "Data validation error")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(Main_DOBTextBox)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Main_WgtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Main_WgtTextBox.Leave
        Try
            ' Same rule as the height box: "140" passes, and "140 lbs" or an empty box warns.
            If Not IsNumeric(Main_WgtTextBox.Text) Then
                warnOnLeave(Main_WgtTextBox, "Weight field must be numeric values only Ex: '140' for 140 pounds", "Data validation error")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(Main_DOBTextBox)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The image viewer reads its context from shared values. "People" names the record kind and
    ''' myGuid holds the current person's ID.
    ''' </summary>
    Private Sub btnPhotos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhotos.Click
        Try
            currForm = "People"
            myGuid = Main_IDTextBox.Text
            Dim ImageViewer As New ImageViewer
            ImageViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Counts the stored files for the current person. It matches the same "People" and ID pair
    ''' that btnPhotos hands to the viewer, and the result appears as the button caption, for
    ''' example "Files (3)".
    ''' </summary>
    Private Sub countItems()
        Try
            Call connectToDB()
            ' OleDb parameters are positional, so the single ? takes the first added parameter
            ' whatever its name.
            Dim cmd As New OleDbCommand("SELECT COUNT(*) from PicInfo WHERE Pic_Process = 'People' AND Pic_Misc = ?", K9Connection)
            cmd.Parameters.AddWithValue("@Pic_Misc", Main_IDTextBox.Text)
            ' ExecuteScalar returns an Object, and the assignment converts it to Integer.
            Dim count As Integer = cmd.ExecuteScalar()
            btnPhotos.Text = "Files " & "(" & count & ")"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally block closes the main connection even when the count fails.
            K9Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Handles the same CurrentChanged event as TblMainBindingSource_CurrentChanged, so each change
    ''' of person refreshes the boxes and also refreshes the file count.
    ''' </summary>
    Private Sub NameTableBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMainBindingSource.CurrentChanged
        Try
            showCurrent()
            countItems()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The Gpass value tells the lookup dialog which field the chosen state is meant for, and the
    ''' dialog is modal.
    ''' </summary>
    Private Sub btnFillStates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillStates.Click
        Try
            Gpass = "NamebaseAddressState"
            Dim LookUp As LookUp = New LookUp
            LookUp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the numbers form for the current person. The form is titled with the person's first
    ''' and last name and receives the person's ID through its MainFromNames box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fmVariousNumbers As New VariousNumbers
        fmVariousNumbers.ShowInTaskbar = False
        fmVariousNumbers.Text &= " for " & Main_FirstNameTextBox.Text & " " & Main_LastNameTextBox.Text
        fmVariousNumbers.MainFromNames.Text = Main_IDTextBox.Text
        fmVariousNumbers.ShowDialog()
    End Sub
End Class
