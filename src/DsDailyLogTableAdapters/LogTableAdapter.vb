Namespace DsDailyLogTableAdapters
    
    '''<summary>
    '''Reads and writes Log (DailyLog.mdb). A date argument selects the whole day of Log_Start; FillByReminderNotes takes the start of an entry type.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class LogTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the single data adapter that every fill method and Update share. It is created on
        ''' the first read of the Adapter property, which also builds the column mapping and the
        ''' insert, update and delete commands. Each fill method replaces its SelectCommand and
        ''' parameter values, so calls on one instance must run one after another and not overlap.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Backing field for Connection. It stays Nothing until the getter first runs or a caller
        ''' assigns a connection. Every command that InitAdapter and InitCommandCollection build
        ''' takes whatever connection this field yields at the moment it is built.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Backing array for CommandCollection: nineteen select commands in slots 0 to 18, each
        ''' read by exactly one fill method. The index a fill method reads must match the slot where
        ''' InitCommandCollection places its query and parameters, or the wrong query runs with
        ''' mismatched parameters.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. The constructor sets it to true, so by default every
        ''' fill method empties the target table before loading it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Assigned through the property so that fills replace the table's contents by default.
            ' A caller can set it to false afterwards to gather the results of several fills into
            ' one table.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' Builds the adapter on first access only. InitAdapter reads Connection, so the
                ' first use of Adapter may also create the connection from the application
                ' setting.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' The connection is created on demand but not opened here. DbDataAdapter.Fill and
                ' Update open a closed connection themselves and close it again when they finish,
                ' so callers need not manage its state.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The new value is stored first. If reading Adapter or CommandCollection below
                ' builds them for the first time, their init methods read the Connection getter
                ' and pick up this value.
                Me._connection = value
                ' Reading Adapter here builds the adapter and its three write commands if they do
                ' not exist yet. Each command is then pointed at the new connection, so Update
                ' runs against it.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Walks all nineteen select commands by index, so every fill runs against the
                ' assigned connection and not only Update. Reading CommandCollection first builds
                ' the array if it has not been built.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' Built once and reused, like Adapter and Connection. A parameter value set by one
                ' fill therefore stays on that command object until the next call to the same fill
                ' overwrites it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When true, each fill method calls Clear on the given table before Fill, so the table
        ''' ends up holding only that query's rows. When false, existing rows stay and Fill loads
        ''' the fetched rows into the same table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' Builds the adapter, its table mapping and the three write commands that Update uses.
            ' Each write command takes its connection from the Connection property, so this can
            ' trigger InitConnection.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            ' Maps the result set's default name "Table" to the dataset table "Log" and maps each
            ' of the fifteen columns to a column of the same name. Renaming a column in the query
            ' or the dataset requires changing the matching entry here.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Log"
            tableMapping.ColumnMappings.Add("Log_ID", "Log_ID")
            tableMapping.ColumnMappings.Add("Log_Start", "Log_Start")
            tableMapping.ColumnMappings.Add("Log_End", "Log_End")
            tableMapping.ColumnMappings.Add("Log_User", "Log_User")
            tableMapping.ColumnMappings.Add("Log_EntryType", "Log_EntryType")
            tableMapping.ColumnMappings.Add("Log_Entry", "Log_Entry")
            tableMapping.ColumnMappings.Add("Log_Stamp", "Log_Stamp")
            tableMapping.ColumnMappings.Add("Log_Location", "Log_Location")
            tableMapping.ColumnMappings.Add("Log_TngExists", "Log_TngExists")
            tableMapping.ColumnMappings.Add("Log_UseExists", "Log_UseExists")
            tableMapping.ColumnMappings.Add("Log_Reference", "Log_Reference")
            tableMapping.ColumnMappings.Add("Log_TngNum", "Log_TngNum")
            tableMapping.ColumnMappings.Add("Log_UseNum", "Log_UseNum")
            tableMapping.ColumnMappings.Add("Log_VetNum", "Log_VetNum")
            tableMapping.ColumnMappings.Add("Log_IsNew", "Log_IsNew")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes one row by key. Its single parameter reads the Original version of Log_ID,
            ' so a row whose key was edited before it was deleted is still found under the key the
            ' database holds.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Log` WHERE (`Log_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Log_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Inserts all fifteen columns, Log_ID included, so the key value must come from the
            ' row rather than from the database. The "?" placeholders are positional under OleDb,
            ' so parameters must be added in the same order as the column list.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Log` (`Log_ID`, `Log_Start`, `Log_End`, `Log_User`, `Log_EntryType`, `Log_Entry`, `Log_" & _
                "Stamp`, `Log_Location`, `Log_TngExists`, `Log_UseExists`, `Log_Reference`, `Log_TngNum`, `Log_UseNum" & _
                "`, `Log_VetNum`, `Log_IsNew`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Size 0 lets the provider take each value's length from the value itself. Text
            ' columns use VarWChar, Log_Start, Log_End and Log_Stamp use Date, and the three flag
            ' columns use Boolean.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_End", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_End", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_EntryType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_EntryType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Entry", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Entry", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Location", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Location", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_TngExists", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_TngExists", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_UseExists", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_UseExists", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Reference", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Reference", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_TngNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_TngNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_UseNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_UseNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_VetNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_VetNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_IsNew", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Rewrites all fifteen columns, Log_ID included, and locates the row by its original
            ' Log_ID. This lets a changed key be saved. The command carries sixteen parameters:
            ' fifteen current values in column order, then the original key for the WHERE clause.
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Log` SET `Log_ID` = ?, `Log_Start` = ?, `Log_End` = ?, `Log_User` = ?, `Log_EntryType` = ?, " & _
                "`Log_Entry` = ?, `Log_Stamp` = ?, `Log_Location` = ?, `Log_TngExists` = ?, `Log_UseExists` = ?, `Log" & _
                "_Reference` = ?, `Log_TngNum` = ?, `Log_UseNum` = ?, `Log_VetNum` = ?, `Log_IsNew` = ? WHERE (`Log_I" & _
                "D` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_End", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_End", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_EntryType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_EntryType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Entry", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Entry", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Location", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Location", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_TngExists", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_TngExists", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_UseExists", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_UseExists", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Reference", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Reference", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_TngNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_TngNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_UseNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_UseNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_VetNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_VetNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_IsNew", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Reads the Original row version, unlike the fifteen parameters above it. The WHERE
            ' clause therefore matches the key as it was loaded even when the current Log_ID
            ' differs.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Log_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Takes its connection string from the application setting DailyLogConnString each
            ' time a new connection is built. A value assigned through the Connection setter
            ' bypasses this method.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.DailyLogConnString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 18 gives nineteen slots, one per fill method, from FillByAll at 0
            ' to FillByReminderNotes at 18. All nineteen queries select the same fifteen columns
            ' in the same order as the table mapping.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(18) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Slot 0 has no WHERE clause and no parameters, so FillByAll loads every row of Log.
            Me._commandCollection(0).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Slot 1 filters on the fixed entry type 'Shift times' written into the SQL text, so
            ' it needs no parameter. Slot 17 uses the same literal for a single user.
            Me._commandCollection(1).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_EntryType = 'Shift times')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' Slot 2 returns a user's rows whose entry type and entry text are both NULL. A row
            ' with either column filled is excluded.
            Me._commandCollection(2).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_EntryType IS NULL) AND (Log_Entry IS NULL)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' The user parameter is declared as WChar with size 35. Every user filter in the
            ' collection repeats this same declaration.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(3).Connection = Me.Connection
            ' Slot 3 uses a half-open range, start inclusive and end exclusive, so a row stamped
            ' exactly at the end bound belongs to the next window and not this one.
            Me._commandCollection(3).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_Start >= ?) AND (Log_Start < ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Param2 has no source column. Only FillByDateAll gives it a value, by adding one day
            ' to the given start.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(4).Connection = Me.Connection
            ' Slot 4 combines a user filter with the same half-open one-day range as slot 3. The
            ' three parameters are filled positionally in the order user, start, end.
            Me._commandCollection(4).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_Start >= ?) AND (Log_Start < ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(5).Connection = Me.Connection
            ' Slot 5 carries the same SQL text and parameter layout as slot 4. FillByUser reads
            ' slot 4 and FillByDateUser reads slot 5, so the two methods return the same rows for
            ' the same arguments.
            Me._commandCollection(5).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_Start >= ?) AND (Log_Start < ?)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(6).Connection = Me.Connection
            ' Slot 6 has no upper bound: a given user's rows from the given start onward, with no
            ' end limit.
            Me._commandCollection(6).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_Start >= ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(7).Connection = Me.Connection
            ' Slot 7 is the open-ended form of slot 6 without the user filter, so it returns all
            ' users' rows from the given start.
            Me._commandCollection(7).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_Start >= ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(8).Connection = Me.Connection
            ' Slot 8 compares Jet's Month and Year of Log_Start with the two parameters. Month
            ' yields 1 to 12, so a MonthNum outside that range matches no row.
            Me._commandCollection(8).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Month(Log_Start) = ?) AND (Year(Log_Start) = ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            ' Both parameters are Decimal with no source column, and the comparison in the SQL is
            ' equality. A fractional value such as 3.5 therefore equals no month and returns
            ' nothing.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(9).Connection = Me.Connection
            ' Slot 9 adds the user filter in front of slot 8's month and year test, giving three
            ' positional parameters: user, month, year.
            Me._commandCollection(9).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Month(Log_Start) = ?) AND (Year(Log_Start) = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(10).Connection = Me.Connection
            ' Slot 10 is inclusive at both ends, unlike the one-day queries, so a row stamped
            ' exactly at ShiftEnd is returned.
            Me._commandCollection(10).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_Start >= ?) AND (Log_Start <= ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Both parameters are named Log_Start. OleDb binds them by position, and the fill
            ' methods set them by index, so the first is the lower bound and the second is the
            ' upper bound.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(11).Connection = Me.Connection
            ' Slot 11 is slot 10's inclusive range with a leading user filter: user, shift start,
            ' shift end.
            Me._commandCollection(11).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_Start >= ?) AND (Log_Start <= ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(12).Connection = Me.Connection
            ' Slot 12 returns every row of one user with no date or type restriction.
            Me._commandCollection(12).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(13).Connection = Me.Connection
            ' Slot 13 matches the entry type exactly. The type parameter is WChar with size 50,
            ' unlike slot 18, which matches by pattern.
            Me._commandCollection(13).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_EntryType = ?)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_EntryType", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_EntryType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(14).Connection = Me.Connection
            ' Slot 14 selects by Log_Reference alone, with a WChar parameter of size 25, so rows
            ' from every user that share a reference are returned.
            Me._commandCollection(14).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_Reference = ?)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Reference", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Reference", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(15).Connection = Me.Connection
            ' Slot 15 narrows slot 14 to one user. The parameters are user first, then reference.
            Me._commandCollection(15).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_Reference = ?)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Reference", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Reference", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(16).Connection = Me.Connection
            ' Slot 16 is slot 13's exact type match without the user filter, covering all users.
            Me._commandCollection(16).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_EntryType = ?)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_EntryType", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_EntryType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(17).Connection = Me.Connection
            ' Slot 17 is slot 1's fixed 'Shift times' filter restricted to one user, so it takes
            ' only the user parameter.
            Me._commandCollection(17).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_EntryType = 'Shift times')"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(18).Connection = Me.Connection
            ' Slot 18 uses LIKE on the entry type. The pattern is built in FillByReminderNotes by
            ' appending "%", which the Jet OLE DB provider treats as the any-characters wildcard.
            Me._commandCollection(18).CommandText = "SELECT Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_" & _
                "TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew FROM Log WHER" & _
                "E (Log_User = ?) AND (Log_EntryType LIKE ?)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_EntryType", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_EntryType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByAll(ByVal dataTable As DsDailyLog.LogDataTable) As Integer
            ' Points the shared adapter at slot 0 and then follows the pattern every fill method
            ' uses: set the select command, set its parameters, optionally clear the table, then
            ' call Fill.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' DbDataAdapter.Fill returns the number of rows it added or refreshed in the table.
            ' Each fill method passes that count straight back to its caller.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllShifts(ByVal dataTable As DsDailyLog.LogDataTable) As Integer
            ' Runs slot 1. The entry type filter is fixed in the SQL, so there are no parameters
            ' to set.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDeletable(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String) As Integer
            ' Runs slot 2 for one user's rows that have neither an entry type nor entry text.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' A Nothing user becomes DBNull. In SQL a comparison with NULL is never true, so the
            ' fill then returns no rows rather than every row. The same mapping appears in each
            ' method that takes a string argument.
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateAll(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_Start As Date) As Integer
            ' Runs slot 3. The lower bound is the given value as passed, including any time of day
            ' it carries.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_Start,Date)
            ' The upper bound is the given value plus one day. Midnight of day D selects D 00:00
            ' up to, but not including, D+1 00:00. A value carrying 14:30 instead selects from
            ' 14:30 to 14:30 on the following day. Date.AddDays throws ArgumentOutOfRangeException
            ' if the result would pass Date.MaxValue.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_Start,Date).AddDays(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUser(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal Log_Start As Date) As Integer
            ' Runs slot 4: one user's rows inside the 24-hour window that begins at Log_Start.
            ' Pass a midnight value to get a whole calendar day.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_Start,Date)
            ' Same one-day upper bound as FillByDateAll. It is derived here from the single date
            ' argument rather than taken from the caller.
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Log_Start,Date).AddDays(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateUser(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal Log_Start As Date) As Integer
            ' Runs slot 5, whose query and parameter order match slot 4, so the result is the same
            ' as FillByUser for the same arguments.
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_Start,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Log_Start,Date).AddDays(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllAfter(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal Log_Start As Date) As Integer
            ' Runs slot 6: rows of one user whose Log_Start is at or after the given moment, with
            ' no end limit.
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_Start,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllAfterAll(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_Start As Date) As Integer
            ' Runs slot 7: all users' rows from the given moment onward. Its only parameter is the
            ' lower bound.
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_Start,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllMonth(ByVal dataTable As DsDailyLog.LogDataTable, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            ' Runs slot 8 with a month and a year. MonthNum 3 with YearNum equal to some year Y
            ' returns every row whose Log_Start falls anywhere in March of Y.
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            ' The values go through unchanged as Decimal. Whole numbers are expected, because a
            ' fractional month or year fails the equality test in the SQL.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUserMonth(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            ' Runs slot 9, the per-user form of FillByAllMonth. The parameter indexes are shifted
            ' by one because the user comes first.
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllUserShift(ByVal dataTable As DsDailyLog.LogDataTable, ByVal ShiftStart As Date, ByVal ShiftEnd As Date) As Integer
            ' Runs slot 10 with both bounds inclusive and taken as given. Nothing checks their
            ' order, so a ShiftEnd earlier than ShiftStart satisfies no row and the fill returns
            ' 0.
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ShiftStart,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ShiftEnd,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUserShift(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal ShiftStart As Date, ByVal ShiftEnd As Date) As Integer
            ' Runs slot 11: one user's rows between the two moments, both inclusive. As in
            ' FillByAllUserShift, reversed bounds return no rows.
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ShiftStart,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(ShiftEnd,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOfficerAll(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String) As Integer
            ' Runs slot 12, loading every row of one user regardless of date, type or reference.
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOfficerType(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal Log_EntryType As String) As Integer
            ' Runs slot 13 with the user and an exact entry type. Both strings pass through the
            ' same Nothing-to-DBNull mapping.
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            ' A Nothing entry type becomes DBNull, and "= NULL" is never true in SQL. Rows whose
            ' type is NULL are therefore not returned; slot 2 is the query that finds those.
            If (Log_EntryType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_EntryType,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRef(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_Reference As String) As Integer
            ' Runs slot 14, loading rows from any user whose Log_Reference equals the argument
            ' exactly.
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (Log_Reference Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_Reference,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUserRef(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal Log_Reference As String) As Integer
            ' Runs slot 15, the per-user form of FillByRef. Parameter 0 is the user and parameter
            ' 1 is the reference, matching the order of the "?" marks.
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            If (Log_Reference Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_Reference,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeAllUsers(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_EntryType As String) As Integer
            ' Runs slot 16: every user's rows with exactly the given entry type.
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (Log_EntryType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_EntryType,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByShiftsSelUser(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String) As Integer
            ' Runs slot 17: one user's rows whose entry type is the fixed 'Shift times', with the
            ' user as the only parameter.
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByReminderNotes(ByVal dataTable As DsDailyLog.LogDataTable, ByVal Log_User As String, ByVal Log_EntryType As String) As Integer
            ' Runs slot 18: one user's rows whose entry type begins with the given text.
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            ' The pattern is the argument followed by "%". "Reminder" matches "Reminder" and any
            ' longer type that starts with it. Because VB concatenation treats Nothing as an empty
            ' string, a Nothing type yields "%", which matches every non-NULL type. A "%" or "_"
            ' inside the argument also acts as a wildcard.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_EntryType & "%",String)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDailyLog.LogDataTable) As Integer
            ' Sends every pending change in the table through the insert, update and delete
            ' commands built in InitAdapter, chosen per row by its row state, and returns the
            ' number of rows affected. If an update or delete matches no row by its original
            ' Log_ID, DbDataAdapter raises DBConcurrencyException by default.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
