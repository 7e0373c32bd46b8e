' Shows one list of choices and copies the item the user picks into a field on another form; the
' global Gpass string drives both ends. The first time the form is shown, fillAll matches Gpass to
' choose a fill routine and a prompt. Each database fill clears ListBox1, opens one of the
' module-level connections (K9Connection, ExpenseConnection or LogConnection), adds every value of
' a DISTINCT, non-null query, and closes that connection in a Finally block. Other choices are
' fixed lists typed in here. On Accept or double-click, insertSelection matches Gpass again to
' find the target control, writes the item, and closes the form.
Imports System.Data.OleDb

Public Class LookUp
    ''' <summary>
    ''' Runs once, the first time the form is displayed, so the list loads after the window appears.
    ''' The caller has to set Gpass before showing the form: fillAll reads it here, and
    ''' insertSelection reads it again when a choice is made, so the two reads must agree.
    ''' </summary>
    Private Sub LookUp_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try

            'Call the sub to load the correct list, depending 
            'on which form the user clicked the 'Popup' button.
            fillAll()

        Catch ex As Exception
            ' The error is shown and swallowed, which leaves the form open. fillAll already
            ' catches its own errors, so this box only covers failures that escape it.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Lists each distinct, non-null UseType_Type from usagetypes in sorted order. fillAll calls it
    ''' for Gpass 'UseType', and insertSelection copies the chosen text into
    ''' frmUsage.USE_TypeTextBox.
    ''' </summary>
    Public Sub fillUseTypeList()

        Try
            ' Clearing first means a failed query leaves the list empty instead of showing an
            ' older list. fillAll then follows this method's error box with its own no-items
            ' notice, because the count it checks is zero.
            ListBox1.Items.Clear()
            ' connectToDB has to leave K9Connection open, because ExecuteReader throws on a
            ' closed connection.
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            ' The command borrows the shared K9Connection; it does not own it, and the Finally
            ' block below is what closes and disposes it.
            With oledbcmd
                .Connection = K9Connection
                ' DISTINCT drops repeated values and IS NOT NULL keeps missing values out, so the
                ' reader never yields DBNull here. The two string pieces meet with no space
                ' between '))' and 'ORDER BY', so keep a separator in mind when editing either
                ' piece.
                .CommandText = "Select DISTINCT UseType_Type FROM usagetypes WHERE (((UseType_Type) Is Not Null))" & _
                "ORDER BY UseType_Type; "
                ' ExecuteReader returns a forward-only reader. It moves one row per Read call, so
                ' the rows can be walked only once, in query order.
                reader = .ExecuteReader

            End With
            ' Read returns False once the rows run out, so an empty table leaves the list empty.
            ' Each cell is added as the object the reader returns, and insertSelection later
            ' assigns that object straight to a Text property.
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("UseType_Type"))


            End While
            ' The reader is closed before its connection. The Finally block repeats the close only
            ' while State is still Open, then disposes the connection on success and failure
            ' alike.
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
        Finally
            ' Runs on success and failure alike. The connection is disposed after every fill, so
            ' each later fill relies on connectToDB to hand back a usable K9Connection.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Double-clicking an item commits it at once. It goes straight to insertSelection, without the
    ''' empty-selection check that btnAccept_Click makes first.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick

        Try

            insertSelection()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lists each distinct districtID from districts, sorted. fillAll uses it for 'UseDistrict',
    ''' 'TNG_District' and 'Handler_District', and insertSelection writes the chosen value to
    ''' frmUsage, frmTngForm or frmHandler to match.
    ''' </summary>
    Private Sub fillDistrictsList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT districtID FROM districts WHERE (((districtID) Is Not Null))" & _
                "ORDER BY districtID; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                ' districtID is added as read and copied into the target text box unchanged, so
                ' the list shows the stored value rather than any description of the district.
                Me.ListBox1.Items.Add(reader.Item("districtID"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Lists K-9 names from k9info for eight Gpass cases, from 'UseK9' to 'LOG_AssigneeTextBox'.
    ''' DISTINCT applies to the pair K9_Name and K9Info_TypeTraining, not to the name alone. For
    ''' example, rows ('Ace', 'X') and ('Ace', 'Y') are two distinct rows, and the loop below adds
    ''' 'Ace' twice.
    ''' </summary>
    Private Sub fillK9List()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT K9_Name, K9Info_TypeTraining FROM k9info WHERE (((K9_Name) Is Not Null))" & _
                "ORDER BY K9_Name; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                ' Only K9_Name is read. The second selected column decides which rows count as
                ' distinct, but it never reaches the list.
                Me.ListBox1.Items.Add(reader.Item("K9_Name"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Lists Handler_Info values from handlerinfo, sorted. Nine Gpass cases share it, including the
    ''' reviewer, officer and user pickers, so a change to this query changes every one of them. The
    ''' selected text is copied whole into the target field.
    ''' </summary>
    Private Sub fillHandlerList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT Handler_Info FROM handlerinfo WHERE (((Handler_Info) Is Not Null))" & _
                "ORDER BY Handler_Info; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("Handler_Info"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    'REQUEST(METHOD):'

    Private Sub fillReqMethodList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT USE_ReqMethod FROM USEMain WHERE (((USE_ReqMethod) Is Not Null)); "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("USE_ReqMethod"))

            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    'REQUEST(FOR):'

    Private Sub fillReqForList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT USE_ReqFor FROM USEMain WHERE (((ReqFor) Is Not Null)); "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("ReqFor"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub

    'REQUEST(OFFICER):'

    Private Sub fillReqOfficerList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT USE_ReqOfficer FROM USEMain WHERE (((ReqOfficer) Is Not Null)); "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("ReqOfficer"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub


    'REQUEST(AGENCY):'

    Private Sub fillReqAgy()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT USE_ReqAgy FROM USEMain WHERE (((ReqAgy) Is Not Null)); "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("ReqAgy"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub

    'LOCATION(CITY):'

    Private Sub fillLocCity()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT LocCity FROM USEMain WHERE (((LocCity) Is Not Null))" & _
                "ORDER BY LocCity; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("LocCity"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub

    'GROUND(CONDITION):'

    Private Sub fillGroundCond()

        ' Serves 'UseGroundCond' and 'TNG_GroundCond'. Both get the same Ground_Condition list
        ' from groundcond, and Gpass alone decides whether the pick lands on frmUsage or
        ' frmTngForm.
        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT Ground_Condition  FROM groundcond WHERE (((Ground_Condition) Is Not Null))" & _
                "ORDER BY Ground_Condition; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("Ground_Condition"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub

    ''' <summary>
    ''' Feeds 'TNG_Type' from the sessiontype column of the sessiontype table. Training activity
    ''' types are a separate list, read by fillTngActTypesList from trainingtypes.
    ''' </summary>
    Private Sub fillTrainingTypesList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT sessiontype FROM sessiontype WHERE (((sessiontype) Is Not Null))" & _
                "ORDER BY sessiontype; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("sessiontype"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub
    ''' <summary>
    ''' One list serves four Gpass values: 'UseWeather1', 'UseWeather2', 'TNG_Weather1' and
    ''' 'TNG_Weather2'. They differ only in which text box insertSelection fills, so both weather
    ''' fields on a form offer identical choices.
    ''' </summary>
    Private Sub fillWeatherList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT weathercond FROM weather WHERE (((weathercond) Is Not Null))" & _
                "ORDER BY weathercond;  "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("weathercond"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Reads Teamtype from teamtypes for fillAll's 'TNG_TeamType' case. fillTeamTypes runs the same
    ''' query for 'K9Info_TypeTrainingTextBox'.
    ''' </summary>
    Private Sub fillTeamTypesList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT Teamtype FROM teamtypes WHERE (((Teamtype) Is Not Null))" & _
                "ORDER BY Teamtype;  "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("Teamtype"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub
    ''' <summary>
    ''' Closes without writing anything, so the calling form's fields keep their previous values.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try

            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Try
            ' SelectedItem is an Object. Comparing it with "" treats Nothing as equal to the empty
            ' string in Visual Basic, so both an empty item and no selection at all reach the
            ' prompt instead of insertSelection. Exceptions from insertSelection are already
            ' reported inside it.
            If Not (ListBox1.SelectedItem = "") Then

                insertSelection()
            Else

                MessageBox.Show("Please select a value or click 'Cancel'", "*** Selection Error ***", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Writes the current ListBox1.SelectedItem into one control on another form, chosen by Gpass,
    ''' then closes this form. A Gpass value with no matching case writes nothing and leaves the
    ''' form open. Most cases copy the text whole; the state cases keep the first two characters and
    ''' the evaluation cases keep the first one.
    ''' </summary>
    Private Sub insertSelection()

        Try

            Select Case Gpass

                Case "Log_BuildingCheck"

                    ' The building-check case does more than fill a field: it creates and saves a
                    ' daily-log entry. btnLogNew is clicked before any field is set, and the save
                    ' item only after all four fields are filled, so the save sees the completed
                    ' values.
                    frmDailyLog.btnLogNew.PerformClick()
                    ' 'Building check' must match, letter for letter, the Log_EntryType literal
                    ' that fillBldgCheckList filters on. If the two differ, buildings saved here
                    ' are not offered the next time the list is built.
                    frmDailyLog.Log_EntryTypeComboBox.Text = "Building check"
                    ' The same chosen building goes into both the reference combo and the location
                    ' text box.
                    frmDailyLog.Log_ReferenceComboBox.Text = ListBox1.SelectedItem
                    frmDailyLog.Log_EntryTextBox.Text = "Checked building security. Building secure."
                    frmDailyLog.Log_LocationTextBox.Text = ListBox1.SelectedItem
                    frmDailyLog.LogBindingNavigatorSaveItem.PerformClick()
                    Me.Close()

                Case "NamebaseAddressState"

                    ' Mid(…, 1, 2) keeps the first two characters, which is the code. 'AK-Alaska'
                    ' gives 'AK', and after the Canada link 'BC-British Columbia' gives 'BC'.
                    ' Every state entry therefore has to start with a two-letter code.
                    frmNameLookup.Address_StateComboBox.Text = Mid(ListBox1.SelectedItem, 1, 2)
                    Me.Close()

                Case "VehState"

                    ' This is the same two-character cut as the name-lookup case, applied to the
                    ' vehicle licence state.
                    frmVehicles.VEH_LICstateComboBox.Text = Mid(ListBox1.SelectedItem, 1, 2)
                    Me.Close()

                Case "UseType"

                    ' From here on, most cases copy the selected text unchanged into one text box.
                    ' Me.Close ends each case, so only one target is written per choice.
                    frmUsage.USE_TypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseHandler"

                    frmUsage.USE_HandlerTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseK9"

                    frmUsage.USE_K9TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseDistrict"

                    frmUsage.USE_DistrictTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseGroundCond"

                    frmUsage.USE_GroundCondTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseWeather1"

                    frmUsage.USE_Weather1TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseWeather2"

                    frmUsage.USE_Weather2TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseReqMethod"

                    frmUsage.USE_ReqMethodTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TNG_Type"

                    frmTngForm.TNG_TypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TNG_Handler"

                    frmTngForm.TNG_HandlerTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TNG_K9"

                    frmTngForm.TNG_K9TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TNG_District"

                    frmTngForm.TNG_DistrictTextBox.Text = ListBox1.SelectedItem
                    Me.Close()


                Case "TNG_GroundCond"

                    frmTngForm.TNG_GroundCondTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TNG_Weather1"

                    frmTngForm.TNG_Weather1TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TNG_Weather2"

                    frmTngForm.TNG_Weather2TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TngAct_Type"

                    frmTngActs.TngAct_TypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TngAct_Unit"

                    frmTngActs.TngAct_UnitTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TngAct_EngProperly"

                    frmTngActs.TngAct_EngProperlyTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TngAct_HideLoc"

                    frmTngActs.TngAct_HideLocTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseAct_Type"

                    frmUseActs.UseAct_TypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseAct_FindType"

                    frmUseActs.UseAct_FindTypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseAct_LocType"

                    frmUseActs.UseAct_LocTypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()
                Case "UOF_Handler"

                    frmUOF.UOF_HandlerTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UOF_K9"

                    frmUOF.UOF_K9TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UOF_ReviewBy"

                    frmUOF.UOF_ReviewByTextBox.Text = ListBox1.SelectedItem
                    ' Besides the reviewer, this case fills the review date with the current date
                    ' and time. The value is converted to text in the current culture's default
                    ' format at the moment of selection.
                    frmUOF.UOF_RevDateTextBox.Text = Date.Now
                    Me.Close()

                Case "Handler_DefaultK9"

                    frmHandler.Handler_DefaultK9TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "Handler_District"

                    frmHandler.Handler_DistrictTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "VetRecord_K9"

                    frmMedical.VetRecord_K9TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "VetRecord_Handler"

                    frmMedical.VetRecord_HandlerTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "Resume_Handler"

                    frmResume.Resume_HandlerTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "Resume_K9"

                    frmResume.Resume_K9TextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "Log_UserTextBox"

                    frmDailyLog.Log_UserTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TngAids_TypeTextBox"

                    frmTngAids.TngAids_TypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "TngAids_AssnToTextBox"

                    frmTngAids.TngAids_AssnToTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "K9Info_TypeTrainingTextBox"

                    frmK9.K9Info_TypeTrainingTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "Cert_K9nameTextBox"

                    frmCerts.Cert_K9nameTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "Cert_HandlerTextBox"

                    frmCerts.Cert_HandlerTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "LOG_PayeeTextBox"

                    ' The payee list comes from the expense database through fillNameList, but the
                    ' pick is written into frmExpense like any other case.
                    frmExpense.LOG_PayeeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "LOG_AssigneeTextBox"

                    frmExpense.LOG_AssigneeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "LOG_SubTypeTextBox"

                    ' The subtype list was filtered by the type chosen on frmExpense when this
                    ' form filled. Changing that type afterwards does not refresh this list.
                    frmExpense.LOG_SubTypeTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "LOG_UserIDTextBox"

                    frmExpense.LOG_UserIDTextBox.Text = ListBox1.SelectedItem
                    Me.Close()

                Case "UseAct_DifficultyEvalTextBox"

                    ' Left(…, 1) keeps only the leading digit of the level text.
                    ' '3-Moderate-Physical barrier + Air barrier' gives '3', and '0-Not rated'
                    ' gives '0'. The fixed lists in fillAll must therefore keep a single digit as
                    ' the first character.
                    frmUseActs.UseAct_DifficultyEvalTextBox.Text = Microsoft.VisualBasic.Left(ListBox1.SelectedItem, 1)
                    Me.Close()

                Case "UseAct_SearchEvalTextBox"

                    ' Search evaluation works the same way; for example, '2-Minus 1' yields '2'.
                    frmUseActs.UseAct_SearchEvalTextBox.Text = Microsoft.VisualBasic.Left(ListBox1.SelectedItem, 1)
                    Me.Close()

                Case "UseAct_IndicateEvalTextBox"

                    frmUseActs.UseAct_IndicateEvalTextBox.Text = Microsoft.VisualBasic.Left(ListBox1.SelectedItem, 1)
                    Me.Close()

                Case "TngAct_DifficultyEvalTextBox"

                    ' The training-activity evaluation cases mirror the usage-activity ones above,
                    ' writing to frmTngActs instead of frmUseActs.
                    frmTngActs.TngAct_DifficultyEvalTextBox.Text = Microsoft.VisualBasic.Left(ListBox1.SelectedItem, 1)
                    Me.Close()

                Case "TngAct_SearchEvalTextBox"

                    frmTngActs.TngAct_SearchEvalTextBox.Text = Microsoft.VisualBasic.Left(ListBox1.SelectedItem, 1)
                    Me.Close()

                Case "TngAct_IndicateEvalTextBox"

                    frmTngActs.TngAct_IndicateEvalTextBox.Text = Microsoft.VisualBasic.Left(ListBox1.SelectedItem, 1)
                    Me.Close()


            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Reads unittype from Unittable for 'TngAct_Unit'. The chosen unit goes to
    ''' frmTngActs.TngAct_UnitTextBox.
    ''' </summary>
    Private Sub fillTngActUnitsList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT unittype FROM Unittable WHERE (((unittype) Is Not Null))" & _
                "ORDER BY unittype; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("unittype"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Reads hidelocsel from hideloc for 'TngAct_HideLoc'. fillLocCodeList runs the identical query
    ''' for 'UseAct_LocType', so training and usage activities offer the same location codes as long
    ''' as the two queries match.
    ''' </summary>
    Private Sub fillHideLocList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT hidelocsel FROM hideloc WHERE (((hidelocsel) Is Not Null))" & _
                "ORDER BY hidelocsel; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("hidelocsel"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Fills the 'TngAct_EngProperly' picker from aggressionaction in aggressacts. The chosen text
    ''' is written whole to frmTngActs.
    ''' </summary>
    Private Sub fillProficiency()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT aggressionaction FROM aggressacts WHERE (((aggressionaction) Is Not Null))" & _
                "ORDER BY aggressionaction; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("aggressionaction"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub
    ''' <summary>
    ''' Training activity types come from TngTypes_Type in trainingtypes, for Gpass 'TngAct_Type'.
    ''' </summary>
    Private Sub fillTngActTypesList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT TngTypes_Type FROM trainingtypes WHERE (((TngTypes_Type) Is Not Null))" & _
                "ORDER BY TngTypes_Type; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("TngTypes_Type"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Usage activity types come from ACT_Type in activitycodes, for Gpass 'UseAct_Type'. This is a
    ''' different table from the one that holds training activity types.
    ''' </summary>
    Private Sub fillActType()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT ACT_Type FROM activitycodes WHERE (((ACT_Type) Is Not Null))" & _
                "ORDER BY ACT_Type; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("ACT_Type"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Runs the same query as fillHideLocList. The results differ only in the target:
    ''' insertSelection writes the pick to frmUseActs.UseAct_LocTypeTextBox.
    ''' </summary>
    Private Sub fillLocCodeList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT hidelocsel FROM hideloc WHERE (((hidelocsel) Is Not Null))" & _
                "ORDER BY hidelocsel; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("hidelocsel"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Reads findtype from usagefindtypes for the 'UseAct_FindType' picker.
    ''' </summary>
    Private Sub fillUseActUnitsList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT findtype FROM usagefindtypes WHERE (((findtype) Is Not Null))" & _
                "ORDER BY findtype; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("findtype"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            ' Exit Sub inside Try still runs the Finally block, so K9Connection is disposed on
            ' this path too.
            Exit Sub

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    Private Sub btnListMaint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListMaint.Click
        Try
            Dim ListItemMaintForm As New listMaint
            ' ShowDialog blocks until the maintenance form closes, so fillAll reruns only after
            ' any edits there are done. The reload picks up added or removed items and moves the
            ' selection back to the first entry.
            ListItemMaintForm.ShowDialog()
            fillAll()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Sets the list, the prompt in Label1 and the visibility of btnListMaint from Gpass, then
    ''' selects the first item. Database cases call a fill routine; the state, request-method and
    ''' evaluation cases add fixed text directly. Cases that don't set btnListMaint leave it as it
    ''' was, and a Gpass with no case leaves the list untouched. It runs on first show and again
    ''' after the list-maintenance dialog closes.
    ''' </summary>
    Private Sub fillAll()

        Try


            Select Case Gpass

                Case "Log_BuildingCheck"

                    ' The building list comes from past log entries rather than a lookup table,
                    ' and btnListMaint is hidden for it.
                    fillBldgCheckList()
                    Label1.Text = "Select a Location/Building"
                    btnListMaint.Visible = False

                ' Both state cases start with the US list. The country links made visible here let
                ' the user switch to the Canadian or Mexican list, and insertSelection keeps only
                ' the two-letter code either way.
                Case "VehState", "NamebaseAddressState"

                    Label1.Text = "Select a US State"
                    btnListMaint.Visible = False
                    lnkCanada.Visible = True
                    lnkMexico.Visible = True
                    lnkUsa.Visible = True
                    fillUSStatesList()


                Case "UseType"

                    fillUseTypeList()
                    Label1.Text = "Select a Usage Type"

                Case "UseDistrict"

                    fillDistrictsList()
                    Label1.Text = "Select a District"

                Case "UseHandler"

                    fillHandlerList()
                    Label1.Text = "Select a Handler"
                    btnListMaint.Visible = False

                Case "UseK9"

                    fillK9List()
                    Label1.Text = "Select a K-9"
                    btnListMaint.Visible = False


                ' Request methods are a fixed list of 11 entries, added after a clear.
                ' insertSelection copies the chosen text unchanged into
                ' frmUsage.USE_ReqMethodTextBox.
                Case "UseReqMethod"
                    ListBox1.Items.Clear()
                    ListBox1.Items.Add("Radio")
                    ListBox1.Items.Add("Teletype")
                    ListBox1.Items.Add("Civilian")
                    ListBox1.Items.Add("Self initiated")
                    ListBox1.Items.Add("Other officer")
                    ListBox1.Items.Add("Phone")
                    ListBox1.Items.Add("PBX")
                    ListBox1.Items.Add("Client")
                    ListBox1.Items.Add("Assigned")
                    ListBox1.Items.Add("Other")
                    ListBox1.Items.Add("N/A")
                    Label1.Text = "Select a Request Method"
                    btnListMaint.Visible = False

                Case "UseGroundCond"

                    fillGroundCond()
                    Label1.Text = "Select a Ground condition"

                ' Both weather slots on the usage form get the same list; only Gpass tells
                ' insertSelection which box to fill.
                Case "UseWeather1"

                    fillWeatherList()
                    Label1.Text = "Select a Weather value"

                Case "UseWeather2"

                    fillWeatherList()
                    Label1.Text = "Select a Weather value"

                Case "TNG_Type"

                    fillTrainingTypesList()
                    Label1.Text = "Select a Training Type"

                Case "TNG_Handler"

                    fillHandlerList()
                    Label1.Text = "Select a Handler"
                    btnListMaint.Visible = False

                Case "TNG_K9"

                    fillK9List()
                    Label1.Text = "Select a K-9"
                    btnListMaint.Visible = False


                Case "TNG_District"

                    fillDistrictsList()
                    Label1.Text = "Select a District"


                Case "TNG_TeamType"

                    fillTeamTypesList()
                    Label1.Text = "Select a Team type"


                Case "TNG_GroundCond"

                    fillGroundCond()
                    Label1.Text = "Select a Ground condition"

                Case "TNG_Weather1"

                    fillWeatherList()
                    Label1.Text = "Select a Weather value"

                Case "TNG_Weather2"

                    fillWeatherList()
                    Label1.Text = "Select a Weather value"

                Case "TngAct_Type"

                    fillTngActTypesList()
                    Label1.Text = "Select an Activity Type value"

                Case "TngAct_Unit"

                    fillTngActUnitsList()
                    Label1.Text = "Select a Unit value"

                Case "TngAct_EngProperly"

                    fillProficiency()
                    Label1.Text = "Select a Proficiency value"

                Case "TngAct_HideLoc"

                    fillHideLocList()
                    Label1.Text = "Select a Location code"

                Case "UseAct_Type"

                    fillActType()
                    Label1.Text = "Select an Usage Act Type"

                Case "UseAct_FindType"

                    fillUseActUnitsList()
                    Label1.Text = "Select a Item/Find Type"

                Case "UseAct_LocType"

                    fillLocCodeList()
                    Label1.Text = "Select a Location code"
                Case "UOF_Handler"

                    fillHandlerList()
                    Label1.Text = "Select a Handler"
                    btnListMaint.Visible = False

                Case "UOF_K9"

                    fillK9List()
                    Label1.Text = "Select a K-9"
                    btnListMaint.Visible = False

                ' The reviewer is chosen from the handler list, and btnListMaint is left as it
                ' was. insertSelection also fills the review date for this case.
                Case "UOF_ReviewBy"

                    fillHandlerList()
                    Label1.Text = "Select a Reviewer"

                Case "Handler_DefaultK9"

                    fillK9List()
                    Label1.Text = "Select a default K-9"
                    btnListMaint.Visible = False

                Case "Handler_District"

                    fillDistrictsList()
                    Label1.Text = "Select a District"

                Case "VetRecord_K9"

                    fillK9List()
                    Label1.Text = "Select a K-9"

                Case "VetRecord_Handler"

                    fillHandlerList()
                    Label1.Text = "Select a Handler"
                    btnListMaint.Visible = False

                Case "Resume_Handler"

                    fillHandlerList()
                    Label1.Text = "Select a Handler"
                    btnListMaint.Visible = False

                Case "Resume_K9"

                    fillK9List()
                    Label1.Text = "Select a K-9"
                    btnListMaint.Visible = False

                Case "Log_UserTextBox"

                    fillUserList()
                    Label1.Text = "Select a User"

                Case "TngAids_TypeTextBox"

                    fillAidTypeList()
                    Label1.Text = "Select a Training aid Type"

                Case "TngAids_AssnToTextBox"

                    fillHandlerList()
                    Label1.Text = "Select an Officer"

                Case "K9Info_TypeTrainingTextBox"

                    ' For this case the team types serve as the training-type choices, read by
                    ' fillTeamTypes.
                    fillTeamTypes()
                    Label1.Text = "Select an Training Type"

                Case "Cert_K9nameTextBox"

                    fillK9List()
                    Label1.Text = "Select a K-9"
                    btnListMaint.Visible = False

                Case "Cert_HandlerTextBox"

                    fillHandlerList()
                    Label1.Text = "Select a Handler"
                    btnListMaint.Visible = False


                ' Payees come from tblNameList in the expense database, not from handlerinfo.
                Case "LOG_PayeeTextBox"

                    fillNameList()
                    Label1.Text = "Select a Payee"
                    btnListMaint.Visible = False

                Case "LOG_UserIDTextBox"

                    fillHandlerList()
                    Label1.Text = "Select a User"
                    btnListMaint.Visible = False

                Case "LOG_SubTypeTextBox"

                    ' Subtypes are limited to the parent type currently selected in
                    ' frmExpense.TYPE_IDComboBox, so that type must be picked before this lookup
                    ' opens. This is the one case that sets btnListMaint visible explicitly.
                    fillSubTypes()
                    Label1.Text = "Select a Category Subtype"
                    btnListMaint.Visible = True

                Case "LOG_AssigneeTextBox"

                    fillK9List()
                    Label1.Text = "Select a K-9"
                    btnListMaint.Visible = False

                ' Difficulty levels 1 to 6 plus 0 ('Not rated') are fixed text. insertSelection
                ' stores only the digit before the first dash, so the words after it are for
                ' display only.
                Case "UseAct_DifficultyEvalTextBox", "TngAct_DifficultyEvalTextBox"

                    Label1.Text = "Select a Difficulty level"
                    btnListMaint.Visible = False

                    ListBox1.Items.Clear()
                    ListBox1.Items.Add("1-None-Physical contact possible")
                    ListBox1.Items.Add("2-Minor-Physical barrier no Air barrier")
                    ListBox1.Items.Add("3-Moderate-Physical barrier + Air barrier")
                    ListBox1.Items.Add("4-Major-Moderate Level W/intent")
                    ListBox1.Items.Add("5-Extreme-Major Level + Logistics")
                    ListBox1.Items.Add("6-Impossible-Major Level + Science")
                    ListBox1.Items.Add("0-Not rated")


                ' This follows the same digit-first pattern as the difficulty list, so '4-Minus 3'
                ' is stored as '4'.
                Case "UseAct_SearchEvalTextBox", "TngAct_SearchEvalTextBox"

                    ListBox1.Items.Clear()
                    Label1.Text = "Select a Search Eval level"
                    btnListMaint.Visible = False

                    ListBox1.Items.Add("1-Intense-Calm-Undistracted-Disciplined-Nasal")
                    ListBox1.Items.Add("2-Minus 1")
                    ListBox1.Items.Add("3-Minus 2")
                    ListBox1.Items.Add("4-Minus 3")
                    ListBox1.Items.Add("5-Minus 4")
                    ListBox1.Items.Add("6-Minus 5")
                    ListBox1.Items.Add("0-Not rated")

                ' Indication levels use the same digit-first pattern for both usage and training
                ' activities.
                Case "UseAct_IndicateEvalTextBox", "TngAct_IndicateEvalTextBox"

                    Label1.Text = "Select an indication level"
                    btnListMaint.Visible = False

                    ListBox1.Items.Clear()
                    ListBox1.Items.Add("1-Intense-Intent-Consistent-Undistracted-Prescribed")
                    ListBox1.Items.Add("2-Minus 1")
                    ListBox1.Items.Add("3-Minus 2")
                    ListBox1.Items.Add("4-Minus 3")
                    ListBox1.Items.Add("5-Minus 4")
                    ListBox1.Items.Add("6-Minus 5")
                    ListBox1.Items.Add("0-Not rated")
            End Select

            ' A count of zero comes from an empty table, a failed query (each fill clears first),
            ' or a Gpass with no case on a list that was already empty. The notice leaves the form
            ' open so the user can cancel or use list maintenance. Otherwise index 0 is
            ' preselected, so pressing Accept at once takes the first entry.
            If ListBox1.Items.Count = 0 Then
                MessageBox.Show("There are no items in the current list!", _
                    "Selection list error!", MessageBoxButtons.OK, _
                    MessageBoxIcon.Information)

            Else
                'Put the focus on the listbox.
                ListBox1.SelectedIndex = 0
                ListBox1.Focus()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Lists Acct_Username values from handlerinfo for 'Log_UserTextBox'. These are account names,
    ''' unlike fillHandlerList, which reads Handler_Info from the same table.
    ''' </summary>
    Private Sub fillUserList()

        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT Acct_Username FROM handlerinfo WHERE (((Acct_Username) Is Not Null))" & _
                "ORDER BY Acct_Username; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("Acct_Username"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            ' As in the other fills, leaving through Exit Sub still passes through Finally, which
            ' disposes K9Connection.
            Exit Sub


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Lists training aid types from aidtypes for 'TngAids_TypeTextBox'; the pick goes to
    ''' frmTngAids.
    ''' </summary>
    Private Sub fillAidTypeList()
        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT aidtype FROM aidtypes WHERE (((aidtype) Is Not Null))" & _
                "ORDER BY aidtype; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("aidtype"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            Exit Sub

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Runs the same query as fillTeamTypesList, here for the 'K9Info_TypeTrainingTextBox' case,
    ''' whose pick goes to frmK9.
    ''' </summary>
    Private Sub fillTeamTypes()
        Try
            ListBox1.Items.Clear()
            connectToDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT Teamtype FROM teamtypes WHERE (((Teamtype) Is Not Null))" & _
                "ORDER BY Teamtype; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("Teamtype"))


            End While
            reader.Close()
            K9Connection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            Exit Sub

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Payee names come from the expense database through ConnectToExpense, so this method reads
    ''' through ExpenseConnection rather than K9Connection.
    ''' </summary>
    Private Sub fillNameList()

        Try

            ListBox1.Items.Clear()
            ' ConnectToExpense has to leave ExpenseConnection open for the ExecuteReader call
            ' below, just as connectToDB does for K9Connection.
            ConnectToExpense()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = ExpenseConnection
                .CommandText = "Select DISTINCT NAME_Personsname FROM tblNameList WHERE (((NAME_Personsname) Is Not Null))" & _
                "ORDER BY NAME_Personsname; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("NAME_Personsname"))


            End While
            reader.Close()
            ExpenseConnection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            ' ExpenseConnection is only closed here, not disposed. K9Connection, which this method
            ' does not open, is closed if open and disposed, as in the K9 fills.
            If ExpenseConnection IsNot Nothing Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
            End If
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    Private Sub fillExpTypes()

        Try

            ListBox1.Items.Clear()
            ConnectToExpense()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = ExpenseConnection
                .CommandText = "Select DISTINCT TYPE_Type FROM tblTypes WHERE (((TYPE_Type) Is Not Null))" & _
                "ORDER BY TYPE_Type; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("TYPE_Type"))


            End While
            reader.Close()
            ExpenseConnection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If ExpenseConnection IsNot Nothing Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
            End If
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Lists the subtypes in tblSubTypes whose SUBTYPE_ParentID equals the type selected on
    ''' frmExpense, sorted ascending. This is the only query in this form that takes a parameter.
    ''' </summary>
    Private Sub fillSubTypes()

        Try

            ListBox1.Items.Clear()
            ConnectToExpense()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = ExpenseConnection
                .CommandText = "Select DISTINCT SUBTYPE_Type FROM tblSubTypes WHERE (((SUBTYPE_Type) Is Not Null)) " & _
                            "AND SUBTYPE_ParentID= ? ORDER BY SUBTYPE_Type ASC "
                ' OleDb binds parameters by position, not by name, so the single '?' in the SQL
                ' takes this value whatever name is passed. SelectedValue is the combo's value
                ' member, not its displayed text.
                .Parameters.AddWithValue("?", frmExpense.TYPE_IDComboBox.SelectedValue)
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("SUBTYPE_Type"))


            End While
            reader.Close()
            ExpenseConnection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If ExpenseConnection IsNot Nothing Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
            End If
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' A fixed list of 51 entries, the 50 states plus DC, each written as code, dash, name. It is
    ''' called from fillAll for the two state cases and from lnkUsa to return from another country's
    ''' list.
    ''' </summary>
    Public Sub fillUSStatesList()

        Try

            ListBox1.Items.Clear()

            ListBox1.Items.Add("AL-Alabama")
            ListBox1.Items.Add("AK-Alaska")
            ListBox1.Items.Add("AZ-Arizona")
            ListBox1.Items.Add("AR-Arkansas")
            ListBox1.Items.Add("CA-California")
            ListBox1.Items.Add("CO-Colorado")
            ListBox1.Items.Add("CT-Connecticut")
            ListBox1.Items.Add("DE-Delaware")
            ListBox1.Items.Add("DC-District of Columbia")
            ListBox1.Items.Add("FL-Florida")
            ListBox1.Items.Add("GA-Georgia")
            ListBox1.Items.Add("HI-Hawaii")
            ListBox1.Items.Add("ID-Idaho")
            ListBox1.Items.Add("IL-Illinois")
            ListBox1.Items.Add("IN-Indiana")
            ListBox1.Items.Add("IA-Iowa")
            ListBox1.Items.Add("KS-Kansas")
            ListBox1.Items.Add("KY-Kentucky")
            ListBox1.Items.Add("LA-Louisiana")
            ListBox1.Items.Add("ME-Maine")
            ListBox1.Items.Add("MD-Maryland")
            ListBox1.Items.Add("MA-Massachusetts")
            ListBox1.Items.Add("MI-Michigan")
            ListBox1.Items.Add("MN-Minnesota")
            ListBox1.Items.Add("MS-Mississippi")
            ListBox1.Items.Add("MO-Missouri")
            ListBox1.Items.Add("MT-Montana")
            ListBox1.Items.Add("NE-Nebraska")
            ListBox1.Items.Add("NV-Nevada")
            ListBox1.Items.Add("NH-New Hampshire")
            ListBox1.Items.Add("NJ-New Jersey")
            ListBox1.Items.Add("NM-New Mexico")
            ListBox1.Items.Add("NY-New York")
            ListBox1.Items.Add("NC-North Carolina")
            ListBox1.Items.Add("ND-North Dakota")
            ListBox1.Items.Add("OH-Ohio")
            ListBox1.Items.Add("OK-Oklahoma")
            ListBox1.Items.Add("OR-Oregon")
            ListBox1.Items.Add("PA-Pennsylvania")
            ListBox1.Items.Add("RI-Rhode Island")
            ListBox1.Items.Add("SC-South Carolina")
            ListBox1.Items.Add("SD-South Dakota")
            ListBox1.Items.Add("TN-Tennessee")
            ListBox1.Items.Add("TX-Texas")
            ListBox1.Items.Add("UT-Utah")
            ListBox1.Items.Add("VT-Vermont")
            ListBox1.Items.Add("VA-Virginia")
            ListBox1.Items.Add("WA-Washington")
            ListBox1.Items.Add("WV-West Virginia")
            ListBox1.Items.Add("WI-Wisconsin")
            ListBox1.Items.Add("WY-Wyoming")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                            ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Holds 13 provinces and territories in the same code-dash-name form, so insertSelection's
    ''' two-character cut still yields the code; for example, 'NU-Nunavut' gives 'NU'.
    ''' </summary>
    Public Sub fillCanadianStates()

        Try

            ListBox1.Items.Clear()
            ListBox1.Items.Add("AB-Alberta")
            ListBox1.Items.Add("BC-British Columbia")
            ListBox1.Items.Add("MB-Manitoba")
            ListBox1.Items.Add("NB-New Brunswick")
            ListBox1.Items.Add("NF-Newfoundland")
            ListBox1.Items.Add("NT-Northwest Territory")
            ListBox1.Items.Add("NS-Nova Scotia")
            ListBox1.Items.Add("NU-Nunavut")
            ListBox1.Items.Add("ON-Ontario")
            ListBox1.Items.Add("PE-Prince Edward Island")
            ListBox1.Items.Add("QC-Quebec")
            ListBox1.Items.Add("SK-Saskatchewan")
            ListBox1.Items.Add("YT-Yukon Territory")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                            ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Holds 32 entries in the same form, and the code is the two letters before the dash; for
    ''' example, 'BS-Baja California Sur' gives 'BS'.
    ''' </summary>
    Public Sub fillMexicanStates()

        Try

            ListBox1.Items.Clear()


            ListBox1.Items.Add("AG-Aguascalientes")
            ListBox1.Items.Add("BJ-Baja California")
            ListBox1.Items.Add("BS-Baja California Sur")
            ListBox1.Items.Add("CP-Campeche")
            ListBox1.Items.Add("CH-Chiapas")
            ListBox1.Items.Add("CI-Chihuahua")
            ListBox1.Items.Add("CU-Coahuila")
            ListBox1.Items.Add("CL-Colima")
            ListBox1.Items.Add("DF-Distrito Federal")
            ListBox1.Items.Add("DG-Durango")
            ListBox1.Items.Add("GJ-Guanajuato")
            ListBox1.Items.Add("GR-Guerrero")
            ListBox1.Items.Add("HG-Hidalgo")
            ListBox1.Items.Add("JA-Jalisco")
            ListBox1.Items.Add("EM-Mexico")
            ListBox1.Items.Add("MH-Michoacan")
            ListBox1.Items.Add("MR-Morelos")
            ListBox1.Items.Add("NA-Nayarit")
            ListBox1.Items.Add("NL-Nuevo Leon")
            ListBox1.Items.Add("OA-Oaxaca")
            ListBox1.Items.Add("PU-Puebla")
            ListBox1.Items.Add("QA-Queretaro")
            ListBox1.Items.Add("QR-Quintana Roo")
            ListBox1.Items.Add("SL-San Luis Potosi")
            ListBox1.Items.Add("SI-Sinaloa")
            ListBox1.Items.Add("SO-Sonora")
            ListBox1.Items.Add("TA-Tabasco")
            ListBox1.Items.Add("TM-Tamaulipas")
            ListBox1.Items.Add("TL-Tlaxcala")
            ListBox1.Items.Add("VZ-Veracruz")
            ListBox1.Items.Add("YC-Yucatan")
            ListBox1.Items.Add("ZT-Zacatecas")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                            ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Swaps in the Canadian list. Label1 keeps its US prompt, and no item is reselected after the
    ''' clear, so Accept shows the select prompt until the user clicks an entry.
    ''' </summary>
    Private Sub lnkCanada_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCanada.LinkClicked

        Try

            fillCanadianStates()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                           ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                           MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Restores the US list, again without a preselected item, since fillAll's index-0 step is not
    ''' rerun.
    ''' </summary>
    Private Sub lnkUsa_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUsa.LinkClicked
        Try

            fillUSStatesList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                           ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                           MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the Mexican list. As with Canada, an item must be clicked before Accept will take
    ''' it.
    ''' </summary>
    Private Sub lnkMexico_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMexico.LinkClicked

        Try

            fillMexicanStates()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & _
                            ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the building list from earlier daily-log entries of type 'Building check', reading
    ''' the log database through ConnectToLogDB and LogConnection. With no such entries yet the
    ''' list is empty, and fillAll shows its no-items notice.
    ''' </summary>
    Private Sub fillBldgCheckList()

        Try
            ListBox1.Items.Clear()
            ' ConnectToLogDB opens LogConnection, a third connection separate from the K9 and
            ' expense ones. It must be open before ExecuteReader runs below.
            ConnectToLogDB()
            Dim reader As OleDbDataReader
            Dim oledbcmd As New OleDbCommand
            With oledbcmd
                .Connection = LogConnection
                ' Rows are kept only when Log_Location is set and the entry type is exactly
                ' 'Building check', the same text insertSelection writes in its Log_BuildingCheck
                ' case. If the two literals differ, newly saved buildings never appear here.
                .CommandText = "Select DISTINCT Log_Location FROM Log WHERE (((Log_Location) Is Not Null))" & _
                "AND Log_EntryType = 'Building check' ORDER BY Log_Location; "
                reader = .ExecuteReader

            End With
            While (reader.Read() = True)

                Me.ListBox1.Items.Add(reader.Item("Log_Location"))

            End While
            reader.Close()
            LogConnection.Close()
            If oledbcmd IsNot Nothing Then
                oledbcmd.Dispose()
            End If
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            ' Leaving through Exit Sub still runs Finally, which closes LogConnection if it is
            ' open and disposes it.
            Exit Sub

        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & _
                ex.Message, "ODL 2008", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)

        Finally
            If LogConnection IsNot Nothing Then
                If LogConnection.State = ConnectionState.Open Then
                    LogConnection.Close()
                End If
                LogConnection.Dispose()
            End If

        End Try

    End Sub

End Class
