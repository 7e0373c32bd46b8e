Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class USEMainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' One data adapter is shared by every Fill method, by Update(dataTable) and by the
        ''' value-based Update overload. It is built lazily by the Adapter property, so reach it
        ''' through Adapter rather than this field, which stays Nothing until the first use.
        ''' WithEvents lets code in this class attach handlers to adapter events such as RowUpdating
        ''' or RowUpdated with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Backing store for the Connection property, filled either by InitConnection from
        ''' application settings or by the Connection setter. The insert, update and delete commands
        ''' and the prepared select commands all reference this same object, so they all open and
        ''' close one connection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Prepared select commands, indexed by number. Each Fill method points the adapter's
        ''' SelectCommand at one slot, and across both partial files of this class the Fill methods
        ''' together use indices 0 through 18. The index is the only link between a Fill method and
        ''' the command built by InitCommandCollection, so inserting or reordering a command changes
        ''' which query every later-indexed method runs.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, every Fill method empties the target table before loading, so the table holds
        ''' only the latest filter's rows. When False, rows from successive Fill calls accumulate.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' DebuggerNonUserCode on this and the other members makes the debugger step over them when
        ''' Just My Code is on. A breakpoint placed inside still stops.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            ' Set through the property, with True as the default, so a fresh adapter replaces
            ' table contents on each Fill. No connection, adapter or command is created in the
            ' constructor; each one is built on its first access.
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Lazy accessor. The first read runs InitAdapter, which builds the table mapping and the
        ''' delete, insert and update commands, and through Connection may create the connection as
        ''' well. Every member of the class goes through this property, so the initialisation order
        ''' never depends on which public method is called first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so other code in the same assembly can read or replace the connection. Reading
        ''' it creates the settings-based connection the first time; assigning it repoints every
        ''' command the adapter and CommandCollection hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is written before Adapter is touched. If the adapter does not exist
                ' yet, InitAdapter reads Connection and so picks up this new value instead of
                ' creating a connection from settings.
                Me._connection = value
                ' Each modification command is repointed only if it is present. InitAdapter
                ' creates all three, so once the adapter exists every one of these branches runs.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' SelectCommand is not repointed directly, but every Fill method assigns it from
                ' CommandCollection. Repointing each collection entry therefore also covers the
                ' command the next Fill selects. Reading CommandCollection here builds the array
                ' if it does not exist yet.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected lazy accessor for the prepared select commands. InitCommandCollection runs on
        ''' the first read only, and the same command objects are reused for the life of the
        ''' adapter, carrying whatever parameter values the last Fill left in them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Public, so callers can switch to accumulating mode. For example, calling FillByType and
        ''' then FillByHandler with this set to False leaves the rows of both queries in the table;
        ''' if the table defines a primary key, rows loaded twice are refreshed rather than
        ''' duplicated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' Builds the adapter once: a table mapping plus one command each for DELETE, INSERT
            ' and UPDATE. No SelectCommand is set here, because each Fill method assigns one from
            ' CommandCollection just before filling.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' Maps the provider's result set onto the typed USEMain table. Each column maps to a
            ' column of the same name, so renaming a column on either side means changing its pair
            ' here as well.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the default source table name DbDataAdapter gives the first result set
            ' when Fill is called without a source table name, as every Fill method in this class
            ' calls it. This is the entry that the column mappings below hang from.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "USEMain"
            ' Forty-one identity mappings, one per column. They follow the column order of the
            ' INSERT and UPDATE statements, although mappings are looked up by name, so their
            ' order does not affect binding.
            tableMapping.ColumnMappings.Add("USE_ID", "USE_ID")
            tableMapping.ColumnMappings.Add("USE_AgyNum", "USE_AgyNum")
            tableMapping.ColumnMappings.Add("USE_Date", "USE_Date")
            tableMapping.ColumnMappings.Add("USE_LocAddress", "USE_LocAddress")
            tableMapping.ColumnMappings.Add("USE_LocCity", "USE_LocCity")
            tableMapping.ColumnMappings.Add("USE_District", "USE_District")
            tableMapping.ColumnMappings.Add("USE_Type", "USE_Type")
            tableMapping.ColumnMappings.Add("USE_DepartTime", "USE_DepartTime")
            tableMapping.ColumnMappings.Add("USE_ArriveTime", "USE_ArriveTime")
            tableMapping.ColumnMappings.Add("USE_ClearTime", "USE_ClearTime")
            tableMapping.ColumnMappings.Add("USE_TotTime", "USE_TotTime")
            tableMapping.ColumnMappings.Add("USE_ReqOfficer", "USE_ReqOfficer")
            tableMapping.ColumnMappings.Add("USE_ReqAgy", "USE_ReqAgy")
            tableMapping.ColumnMappings.Add("USE_ReqFor", "USE_ReqFor")
            tableMapping.ColumnMappings.Add("USE_Handler", "USE_Handler")
            tableMapping.ColumnMappings.Add("USE_K9", "USE_K9")
            tableMapping.ColumnMappings.Add("USE_Count", "USE_Count")
            tableMapping.ColumnMappings.Add("USE_BegMiles", "USE_BegMiles")
            tableMapping.ColumnMappings.Add("USE_EndMiles", "USE_EndMiles")
            tableMapping.ColumnMappings.Add("USE_TotMiles", "USE_TotMiles")
            tableMapping.ColumnMappings.Add("USE_Team", "USE_Team")
            tableMapping.ColumnMappings.Add("USE_UOF", "USE_UOF")
            tableMapping.ColumnMappings.Add("USE_ReqMethod", "USE_ReqMethod")
            tableMapping.ColumnMappings.Add("USE_Callout", "USE_Callout")
            tableMapping.ColumnMappings.Add("USE_Warrant", "USE_Warrant")
            tableMapping.ColumnMappings.Add("USE_WarrantNum", "USE_WarrantNum")
            tableMapping.ColumnMappings.Add("USE_WarrantByk9", "USE_WarrantByk9")
            tableMapping.ColumnMappings.Add("USE_DutyStat", "USE_DutyStat")
            tableMapping.ColumnMappings.Add("USE_GroundCond", "USE_GroundCond")
            tableMapping.ColumnMappings.Add("USE_Weather1", "USE_Weather1")
            tableMapping.ColumnMappings.Add("USE_Weather2", "USE_Weather2")
            tableMapping.ColumnMappings.Add("USE_Temp", "USE_Temp")
            tableMapping.ColumnMappings.Add("USE_Wind", "USE_Wind")
            tableMapping.ColumnMappings.Add("USE_Arrests", "USE_Arrests")
            tableMapping.ColumnMappings.Add("USE_NumArrests", "USE_NumArrests")
            tableMapping.ColumnMappings.Add("USE_CompTime", "USE_CompTime")
            tableMapping.ColumnMappings.Add("USE_UnCompTime", "USE_UnCompTime")
            tableMapping.ColumnMappings.Add("USE_Narrative", "USE_Narrative")
            tableMapping.ColumnMappings.Add("USE_ActPresent", "USE_ActPresent")
            tableMapping.ColumnMappings.Add("USE_IsNew", "USE_IsNew")
            tableMapping.ColumnMappings.Add("USE_Stamp", "USE_Stamp")
            ' Registered on the adapter, so the column mappings apply both when Fill loads rows
            ' and when Update reads them back out.
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            ' The Connection property is used, not the field, so the settings-based connection is
            ' created here if nothing has set one yet.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes by key alone: only the original USE_ID is compared. Unlike the UPDATE below,
            ' a delete therefore succeeds even if another user changed other columns after the row
            ' was read. If no row has that ID the statement affects zero rows, which
            ' DataAdapter.Update reports as a DBConcurrencyException.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `USEMain` WHERE (`USE_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' OleDbParameter arguments here are, in order: name, provider type, size 0 (the
            ' provider sizes it), direction, precision 0, scale 0, source column, row version,
            ' SourceColumnNullMapping and value. DataRowVersion.Original makes the adapter read
            ' USE_ID as it was loaded, so a row whose key was edited locally is still deleted by
            ' the key the database holds.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' Bound to the same shared connection as the delete command, so a later Connection
            ' assignment repoints it too.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Inserts every column, the key included, so USE_ID must already be set in the row;
            ' nothing in this class generates it. The forty-one ? placeholders are positional and
            ' pair one-to-one, in this exact column order, with the forty-one parameters added
            ' next.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `USEMain` (`USE_ID`, `USE_AgyNum`, `USE_Date`, `USE_LocAddress`, `US" & _
                "E_LocCity`, `USE_District`, `USE_Type`, `USE_DepartTime`, `USE_ArriveTime`, `USE" & _
                "_ClearTime`, `USE_TotTime`, `USE_ReqOfficer`, `USE_ReqAgy`, `USE_ReqFor`, `USE_H" & _
                "andler`, `USE_K9`, `USE_Count`, `USE_BegMiles`, `USE_EndMiles`, `USE_TotMiles`, " & _
                "`USE_Team`, `USE_UOF`, `USE_ReqMethod`, `USE_Callout`, `USE_Warrant`, `USE_Warra" & _
                "ntNum`, `USE_WarrantByk9`, `USE_DutyStat`, `USE_GroundCond`, `USE_Weather1`, `US" & _
                "E_Weather2`, `USE_Temp`, `USE_Wind`, `USE_Arrests`, `USE_NumArrests`, `USE_CompT" & _
                "ime`, `USE_UnCompTime`, `USE_Narrative`, `USE_ActPresent`, `USE_IsNew`, `USE_Sta" & _
                "mp`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters use DataRowVersion.Current, the values as edited in the row. An
            ' Added row has no Original version, so Current is the only version it can supply.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_AgyNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_AgyNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' OleDbType.Date is used for USE_Date, the three time columns and USE_Stamp. Each is
            ' sent as a full date-time, so any time-of-day part held in the row reaches the
            ' database unchanged.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_LocAddress", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocAddress", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_LocCity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocCity", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_District", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_District", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_DepartTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DepartTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ArriveTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ArriveTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ClearTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ClearTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' USE_TotTime, USE_CompTime and USE_UnCompTime travel as Decimal. USE_TotTime is
            ' written as the row holds it; nothing in this class derives it from the depart,
            ' arrive or clear times.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_TotTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqOfficer", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqOfficer", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqAgy", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqAgy", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqFor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqFor", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Counts and mileages are Integer. USE_TotMiles is likewise inserted as supplied;
            ' nothing here computes it from USE_BegMiles and USE_EndMiles, and nothing here keeps
            ' the three consistent.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Count", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_BegMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_BegMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_EndMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_EndMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_TotMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Team", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Team", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_UOF", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UOF", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqMethod", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqMethod", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The yes/no columns USE_Callout, USE_WarrantByk9, USE_ActPresent and USE_IsNew are
            ' Boolean parameters. A DBNull in the row's Current value is passed through as NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Callout", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Callout", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Warrant", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Warrant", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_WarrantNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_WarrantNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_WarrantByk9", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_WarrantByk9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_DutyStat", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DutyStat", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_GroundCond", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_GroundCond", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Weather1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Weather2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' USE_Temp and USE_Wind are bound as text (VarWChar), not as numbers, so whatever
            ' string the row holds is stored.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Temp", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Temp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Wind", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Wind", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Arrests", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Arrests", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_NumArrests", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_NumArrests", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_CompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_CompTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_UnCompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UnCompTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' USE_Narrative is the only LongVarWChar (long text) parameter. The UPDATE below never
            ' compares this column in its WHERE clause, so a change made only to it by someone
            ' else does not cause a concurrency failure.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Narrative", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Narrative", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ActPresent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ActPresent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            ' Shares the connection with the delete and insert commands, so all three follow the
            ' Connection setter together.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Optimistic-concurrency update. SET writes all forty-one columns from the Current
            ' row. WHERE requires the stored row to still equal the Original values for every
            ' column except USE_Narrative. Nullable columns use ((? = 1 AND col IS NULL) OR (col =
            ' ?)) because col = NULL is never true in SQL, while the four yes/no columns use a
            ' plain equality. The placeholders are positional, so the 116 parameters below must
            ' follow exactly this order: 41 SET values, the original key, then a flag/value pair
            ' or a single value per column.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `USEMain` SET `USE_ID` = ?, `USE_AgyNum` = ?, `USE_Date` = ?, `USE_LocAdd" & _
                "ress` = ?, `USE_LocCity` = ?, `USE_District` = ?, `USE_Type` = ?, `USE_DepartTim" & _
                "e` = ?, `USE_ArriveTime` = ?, `USE_ClearTime` = ?, `USE_TotTime` = ?, `USE_ReqOf" & _
                "ficer` = ?, `USE_ReqAgy` = ?, `USE_ReqFor` = ?, `USE_Handler` = ?, `USE_K9` = ?," & _
                " `USE_Count` = ?, `USE_BegMiles` = ?, `USE_EndMiles` = ?, `USE_TotMiles` = ?, `U" & _
                "SE_Team` = ?, `USE_UOF` = ?, `USE_ReqMethod` = ?, `USE_Callout` = ?, `USE_Warran" & _
                "t` = ?, `USE_WarrantNum` = ?, `USE_WarrantByk9` = ?, `USE_DutyStat` = ?, `USE_Gr" & _
                "oundCond` = ?, `USE_Weather1` = ?, `USE_Weather2` = ?, `USE_Temp` = ?, `USE_Wind" & _
                "` = ?, `USE_Arrests` = ?, `USE_NumArrests` = ?, `USE_CompTime` = ?, `USE_UnCompT" & _
                "ime` = ?, `USE_Narrative` = ?, `USE_ActPresent` = ?, `USE_IsNew` = ?, `USE_Stamp" & _
                "` = ? WHERE ((`USE_ID` = ?) AND ((? = 1 AND `USE_AgyNum` IS NULL) OR (`USE_AgyNu" & _
                "m` = ?)) AND ((? = 1 AND `USE_Date` IS NULL) OR (`USE_Date` = ?)) AND ((? = 1 AN" & _
                "D `USE_LocAddress` IS NULL) OR (`USE_LocAddress` = ?)) AND ((? = 1 AND `USE_LocC" & _
                "ity` IS NULL) OR (`USE_LocCity` = ?)) AND ((? = 1 AND `USE_District` IS NULL) OR" & _
                " (`USE_District` = ?)) AND ((? = 1 AND `USE_Type` IS NULL) OR (`USE_Type` = ?)) " & _
                "AND ((? = 1 AND `USE_DepartTime` IS NULL) OR (`USE_DepartTime` = ?)) AND ((? = 1" & _
                " AND `USE_ArriveTime` IS NULL) OR (`USE_ArriveTime` = ?)) AND ((? = 1 AND `USE_C" & _
                "learTime` IS NULL) OR (`USE_ClearTime` = ?)) AND ((? = 1 AND `USE_TotTime` IS NU" & _
                "LL) OR (`USE_TotTime` = ?)) AND ((? = 1 AND `USE_ReqOfficer` IS NULL) OR (`USE_R" & _
                "eqOfficer` = ?)) AND ((? = 1 AND `USE_ReqAgy` IS NULL) OR (`USE_ReqAgy` = ?)) AN" & _
                "D ((? = 1 AND `USE_ReqFor` IS NULL) OR (`USE_ReqFor` = ?)) AND ((? = 1 AND `USE_" & _
                "Handler` IS NULL) OR (`USE_Handler` = ?)) AND ((? = 1 AND `USE_K9` IS NULL) OR (" & _
                "`USE_K9` = ?)) AND ((? = 1 AND `USE_Count` IS NULL) OR (`USE_Count` = ?)) AND ((" & _
                "? = 1 AND `USE_BegMiles` IS NULL) OR (`USE_BegMiles` = ?)) AND ((? = 1 AND `USE_" & _
                "EndMiles` IS NULL) OR (`USE_EndMiles` = ?)) AND ((? = 1 AND `USE_TotMiles` IS NU" & _
                "LL) OR (`USE_TotMiles` = ?)) AND ((? = 1 AND `USE_Team` IS NULL) OR (`USE_Team` " & _
                "= ?)) AND ((? = 1 AND `USE_UOF` IS NULL) OR (`USE_UOF` = ?)) AND ((? = 1 AND `US" & _
                "E_ReqMethod` IS NULL) OR (`USE_ReqMethod` = ?)) AND (`USE_Callout` = ?) AND ((? " & _
                "= 1 AND `USE_Warrant` IS NULL) OR (`USE_Warrant` = ?)) AND ((? = 1 AND `USE_Warr" & _
                "antNum` IS NULL) OR (`USE_WarrantNum` = ?)) AND (`USE_WarrantByk9` = ?) AND ((? " & _
                "= 1 AND `USE_DutyStat` IS NULL) OR (`USE_DutyStat` = ?)) AND ((? = 1 AND `USE_Gr" & _
                "oundCond` IS NULL) OR (`USE_GroundCond` = ?)) AND ((? = 1 AND `USE_Weather1` IS " & _
                "NULL) OR (`USE_Weather1` = ?)) AND ((? = 1 AND `USE_Weather2` IS NULL) OR (`USE_" & _
                "Weather2` = ?)) AND ((? = 1 AND `USE_Temp` IS NULL) OR (`USE_Temp` = ?)) AND ((?" & _
                " = 1 AND `USE_Wind` IS NULL) OR (`USE_Wind` = ?)) AND ((? = 1 AND `USE_Arrests` " & _
                "IS NULL) OR (`USE_Arrests` = ?)) AND ((? = 1 AND `USE_NumArrests` IS NULL) OR (`" & _
                "USE_NumArrests` = ?)) AND ((? = 1 AND `USE_CompTime` IS NULL) OR (`USE_CompTime`" & _
                " = ?)) AND ((? = 1 AND `USE_UnCompTime` IS NULL) OR (`USE_UnCompTime` = ?)) AND " & _
                "(`USE_ActPresent` = ?) AND (`USE_IsNew` = ?) AND ((? = 1 AND `USE_Stamp` IS NULL" & _
                ") OR (`USE_Stamp` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indices 0 to 40 hold the new values, read from DataRowVersion.Current in the same
            ' column order as the SET list. The value-based Update overload writes its first
            ' forty-one arguments to these same indices.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_AgyNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_AgyNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_LocAddress", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocAddress", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_LocCity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocCity", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_District", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_District", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_DepartTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DepartTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ArriveTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ArriveTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ClearTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ClearTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_TotTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqOfficer", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqOfficer", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqAgy", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqAgy", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqFor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqFor", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Count", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_BegMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_BegMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_EndMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_EndMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_TotMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Team", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Team", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_UOF", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UOF", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ReqMethod", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqMethod", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Callout", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Callout", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Warrant", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Warrant", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_WarrantNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_WarrantNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_WarrantByk9", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_WarrantByk9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_DutyStat", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DutyStat", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_GroundCond", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_GroundCond", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Weather1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Weather2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Temp", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Temp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Wind", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Wind", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Arrests", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Arrests", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_NumArrests", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_NumArrests", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_CompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_CompTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_UnCompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UnCompTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Narrative", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Narrative", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ActPresent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ActPresent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Index 41 binds the first WHERE placeholder, USE_ID = ?, from the Original version.
            ' Changing USE_ID in a row therefore updates the database row that still has the old
            ' key and writes the new key through SET.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' SourceColumnNullMapping True (the ninth argument) makes DataAdapter.Update set this
            ' Integer parameter to 1 when the original USE_AgyNum is null and to 0 otherwise; it
            ' feeds the ? = 1 test. Example: an original NULL gives 1 and DBNull, so the clause
            ' reads (1 = 1 AND USE_AgyNum IS NULL) OR (USE_AgyNum = NULL) and matches only a
            ' column that is still NULL. An original "X" gives 0 and "X", so only the equality
            ' branch can match.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_AgyNum", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_AgyNum", Global.System.Data.DataRowVersion.Original, True, Nothing))
            ' The value half of the pair, read from the Original version with
            ' SourceColumnNullMapping False. Every nullable column from here on repeats this
            ' IsNull_/Original_ pair on two consecutive indices: AgyNum at 42 and 43, Date at 44
            ' and 45, and so on.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_AgyNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_AgyNum", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Date", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Date", Global.System.Data.DataRowVersion.Original, True, Nothing))
            ' The original date is compared as a full date-time, so the stored value must match to
            ' the same precision or the row counts as changed.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Date", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_LocAddress", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocAddress", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_LocAddress", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocAddress", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_LocCity", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocCity", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_LocCity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_LocCity", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_District", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_District", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_District", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_District", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Type", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Type", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Type", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_DepartTime", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DepartTime", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_DepartTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DepartTime", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_ArriveTime", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ArriveTime", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ArriveTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ArriveTime", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_ClearTime", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ClearTime", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ClearTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ClearTime", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' The flag is Integer whatever the column's type; only the value half, at index 61,
            ' carries the Decimal type of USE_TotTime.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_TotTime", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotTime", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_TotTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotTime", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_ReqOfficer", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqOfficer", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ReqOfficer", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqOfficer", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_ReqAgy", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqAgy", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ReqAgy", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqAgy", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_ReqFor", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqFor", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ReqFor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqFor", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Handler", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Handler", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Handler", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' USE_K9 takes indices 70 and 71, directly after USE_Handler's 68 and 69, following
            ' the order of the WHERE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_K9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_K9", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_K9", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Count", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Count", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_BegMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_BegMiles", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_BegMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_BegMiles", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_EndMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_EndMiles", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_EndMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_EndMiles", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_TotMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotMiles", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_TotMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_TotMiles", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' USE_Team (80 and 81), USE_UOF (82 and 83) and USE_ReqMethod (84 and 85) close the
            ' run of pairs that begins at index 42.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Team", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Team", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Team", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Team", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_UOF", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UOF", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_UOF", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UOF", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_ReqMethod", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqMethod", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ReqMethod", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ReqMethod", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' USE_Callout has no IsNull_ partner. Its WHERE term is (USE_Callout = ?), and its one
            ' parameter takes index 86, which shifts the pair numbering by one from here on. If
            ' the stored flag were NULL this equality could never hold, and the update would
            ' affect zero rows.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Callout", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Callout", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Warrant", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Warrant", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Warrant", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Warrant", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_WarrantNum", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_WarrantNum", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_WarrantNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_WarrantNum", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' The same single-parameter form for USE_WarrantByk9 at index 91, between the
            ' USE_WarrantNum pair (89 and 90) and the USE_DutyStat pair (92 and 93).
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_WarrantByk9", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_WarrantByk9", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_DutyStat", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DutyStat", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_DutyStat", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_DutyStat", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_GroundCond", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_GroundCond", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_GroundCond", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_GroundCond", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Weather1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather1", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Weather1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather1", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Weather2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather2", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Weather2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Weather2", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' USE_Temp's original is compared as text, matching its VarWChar insert and set
            ' parameters.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Temp", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Temp", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Temp", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Temp", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Wind", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Wind", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Wind", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Wind", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Arrests", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Arrests", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Arrests", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Arrests", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_NumArrests", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_NumArrests", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_NumArrests", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_NumArrests", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_CompTime", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_CompTime", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_CompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_CompTime", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_UnCompTime", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UnCompTime", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_UnCompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_UnCompTime", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' USE_ActPresent (112) and USE_IsNew (113) are also plain equalities. USE_Narrative,
            ' which sits between USE_UnCompTime and USE_ActPresent in the SET list, has no WHERE
            ' parameter at all.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_ActPresent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ActPresent", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_IsNew", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' The last pair, at indices 114 and 115, belongs to USE_Stamp. The total is 116
            ' parameters, and it must stay equal to the number of ? in the UPDATE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_USE_Stamp", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Stamp", Global.System.Data.DataRowVersion.Original, True, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_USE_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_Stamp", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Only the connection object is created here; it is not opened. Fill and the
            ' value-based Update open it when they need it.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from the WELDEFENConnectionString application setting,
            ' so changing that setting changes the database this adapter reaches whenever it
            ' creates its own connection.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        ''' <summary>
        ''' DataObjectMethodType.Fill with True marks this as the default fill method for
        ''' data-source tools; the other Fill variants in this file pass False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.USEMainDataTable) As Integer
            ' Command 0 is run without binding any parameter value.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill opens the connection itself if it is closed and restores it afterwards, so no
            ' Open call is needed here. The return value counts the rows added to or refreshed in
            ' the table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByDeletable(ByVal dataTable As WELDEFENDataSet.USEMainDataTable) As Integer
            ' Command 2 is likewise run without parameters. With ClearBeforeFill set to False, its
            ' rows join whatever an earlier Fill left in the table.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandlerMonth(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal Param1 As Decimal, ByVal USE_Handler As String, ByVal Param3 As Decimal) As Integer
            ' Three positional parameters in argument order: Param1 at 0, the handler at 1, Param3
            ' at 2. For example, (table, 3D, Nothing, 5D) sends 3, NULL and 5. Only the handler
            ' can become NULL, because the decimals are value types.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USE_Handler, String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandlerYear(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Handler As String, ByVal Param2 As Decimal) As Integer
            ' The handler binds at 0 and Param2 at 1. A Nothing handler sends NULL while the
            ' decimal is still bound.
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Handler, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByK9Monthly(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_K9 As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal) As Integer
            ' K9 binds at 0, followed by Param2 at 1 and Param3 at 2. This is the reverse of
            ' FillByHandlerMonth, where the string sits between the two decimals.
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (USE_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_K9, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByK9SelYear(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_K9 As String, ByVal Param2 As Decimal) As Integer
            ' Two slots: the K9 string (or NULL) at 0 and the decimal at 1.
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (USE_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_K9, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillBySelection(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_ID As String) As Integer
            ' USE_ID is the column the DELETE and UPDATE commands use to find a row, so this loads
            ' by the same identifier those commands act on. A Nothing ID binds NULL.
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (USE_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_ID, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillBySelMonth(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal Param1 As Decimal, ByVal Param2 As Decimal) As Integer
            ' Two decimals are bound at 0 and 1. Both are always present, so this method never
            ' sends NULL.
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeMonthly(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal Param1 As Decimal, ByVal Param2 As Decimal, ByVal USE_Type As String, ByVal USE_Handler As String) As Integer
            ' Four slots: Param1 at 0, Param2 at 1, USE_Type at 2 and USE_Handler at 3. Either
            ' string can be NULL on its own. FillByTypeMonthlyAll in the other partial file takes
            ' the same first three arguments without the handler and uses command 17.
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(USE_Type, String)
            End If
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(USE_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeYear(ByVal dataTable As WELDEFENDataSet.USEMainDataTable, ByVal USE_Type As String, ByVal Param2 As Decimal, ByVal USE_Handler As String) As Integer
            ' Command 18, with the type at 0, Param2 at 1 and the handler at 2; the decimal sits
            ' between the two strings.
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(USE_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.USEMainDataTable) As Integer
            ' Sends every pending change in the table. For each row the adapter chooses
            ' InsertCommand, UpdateCommand or DeleteCommand by RowState, skips Unchanged rows,
            ' fills parameters from the row's Current or Original values by source column, and
            ' calls AcceptChanges on rows that succeed. A command that affects zero rows raises
            ' DBConcurrencyException unless ContinueUpdateOnError is set. Returns the number of
            ' rows updated.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Value-based update for callers that have no DataRow. The first forty-one arguments are
        ''' the new column values. The forty Original_ arguments, with no Original_USE_Narrative,
        ''' are the values the database row is expected to still hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal USE_ID As String,  _
                    ByVal USE_AgyNum As String,  _
                    ByVal USE_Date As Global.System.Nullable(Of Date),  _
                    ByVal USE_LocAddress As String,  _
                    ByVal USE_LocCity As String,  _
                    ByVal USE_District As String,  _
                    ByVal USE_Type As String,  _
                    ByVal USE_DepartTime As Global.System.Nullable(Of Date),  _
                    ByVal USE_ArriveTime As Global.System.Nullable(Of Date),  _
                    ByVal USE_ClearTime As Global.System.Nullable(Of Date),  _
                    ByVal USE_TotTime As Global.System.Nullable(Of Decimal),  _
                    ByVal USE_ReqOfficer As String,  _
                    ByVal USE_ReqAgy As String,  _
                    ByVal USE_ReqFor As String,  _
                    ByVal USE_Handler As String,  _
                    ByVal USE_K9 As String,  _
                    ByVal USE_Count As Global.System.Nullable(Of Integer),  _
                    ByVal USE_BegMiles As Global.System.Nullable(Of Integer),  _
                    ByVal USE_EndMiles As Global.System.Nullable(Of Integer),  _
                    ByVal USE_TotMiles As Global.System.Nullable(Of Integer),  _
                    ByVal USE_Team As String,  _
                    ByVal USE_UOF As String,  _
                    ByVal USE_ReqMethod As String,  _
                    ByVal USE_Callout As Boolean,  _
                    ByVal USE_Warrant As String,  _
                    ByVal USE_WarrantNum As String,  _
                    ByVal USE_WarrantByk9 As Boolean,  _
                    ByVal USE_DutyStat As String,  _
                    ByVal USE_GroundCond As String,  _
                    ByVal USE_Weather1 As String,  _
                    ByVal USE_Weather2 As String,  _
                    ByVal USE_Temp As String,  _
                    ByVal USE_Wind As String,  _
                    ByVal USE_Arrests As String,  _
                    ByVal USE_NumArrests As Global.System.Nullable(Of Integer),  _
                    ByVal USE_CompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal USE_UnCompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal USE_Narrative As String,  _
                    ByVal USE_ActPresent As Boolean,  _
                    ByVal USE_IsNew As Boolean,  _
                    ByVal USE_Stamp As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_ID As String,  _
                    ByVal Original_USE_AgyNum As String,  _
                    ByVal Original_USE_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_LocAddress As String,  _
                    ByVal Original_USE_LocCity As String,  _
                    ByVal Original_USE_District As String,  _
                    ByVal Original_USE_Type As String,  _
                    ByVal Original_USE_DepartTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_ArriveTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_ClearTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_TotTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_USE_ReqOfficer As String,  _
                    ByVal Original_USE_ReqAgy As String,  _
                    ByVal Original_USE_ReqFor As String,  _
                    ByVal Original_USE_Handler As String,  _
                    ByVal Original_USE_K9 As String,  _
                    ByVal Original_USE_Count As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_BegMiles As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_EndMiles As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_TotMiles As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_Team As String,  _
                    ByVal Original_USE_UOF As String,  _
                    ByVal Original_USE_ReqMethod As String,  _
                    ByVal Original_USE_Callout As Boolean,  _
                    ByVal Original_USE_Warrant As String,  _
                    ByVal Original_USE_WarrantNum As String,  _
                    ByVal Original_USE_WarrantByk9 As Boolean,  _
                    ByVal Original_USE_DutyStat As String,  _
                    ByVal Original_USE_GroundCond As String,  _
                    ByVal Original_USE_Weather1 As String,  _
                    ByVal Original_USE_Weather2 As String,  _
                    ByVal Original_USE_Temp As String,  _
                    ByVal Original_USE_Wind As String,  _
                    ByVal Original_USE_Arrests As String,  _
                    ByVal Original_USE_NumArrests As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_CompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_USE_UnCompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_USE_ActPresent As Boolean,  _
                    ByVal Original_USE_IsNew As Boolean,  _
                    ByVal Original_USE_Stamp As Global.System.Nullable(Of Date)) As Integer
            ' Reference-type arguments map Nothing to DBNull.Value so the column is set to SQL
            ' NULL. ADO.NET treats a parameter whose Value is Nothing as having no value supplied,
            ' which is not the same as NULL.
            If (USE_ID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(USE_ID, String)
            End If
            If (USE_AgyNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(USE_AgyNum, String)
            End If
            ' Nullable(Of Date) arguments test HasValue instead. The branches are in the opposite
            ' order from the string checks, but the effect is the same: a value goes through, and
            ' an empty Nullable becomes DBNull.
            If (USE_Date.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(USE_Date.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (USE_LocAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(USE_LocAddress, String)
            End If
            If (USE_LocCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(USE_LocCity, String)
            End If
            If (USE_District Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(USE_District, String)
            End If
            If (USE_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(USE_Type, String)
            End If
            If (USE_DepartTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(USE_DepartTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (USE_ArriveTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(USE_ArriveTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (USE_ClearTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(USE_ClearTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (USE_TotTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(USE_TotTime.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (USE_ReqOfficer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(USE_ReqOfficer, String)
            End If
            If (USE_ReqAgy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(USE_ReqAgy, String)
            End If
            If (USE_ReqFor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(USE_ReqFor, String)
            End If
            If (USE_Handler Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(USE_Handler, String)
            End If
            If (USE_K9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(USE_K9, String)
            End If
            ' From index 16 come the integer columns. For example, BegMiles 1200, EndMiles 1250
            ' and TotMiles Nothing write 1200, 1250 and NULL; no difference is computed here.
            If (USE_Count.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(USE_Count.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (USE_BegMiles.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(USE_BegMiles.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (USE_EndMiles.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(USE_EndMiles.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (USE_TotMiles.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(USE_TotMiles.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (USE_Team Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(USE_Team, String)
            End If
            If (USE_UOF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(USE_UOF, String)
            End If
            If (USE_ReqMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(USE_ReqMethod, String)
            End If
            ' Boolean arguments cannot be Nothing, so USE_Callout, USE_WarrantByk9, USE_ActPresent
            ' and USE_IsNew are always written as True or False. This overload can never set those
            ' columns to NULL.
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(USE_Callout, Boolean)
            If (USE_Warrant Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(USE_Warrant, String)
            End If
            If (USE_WarrantNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(USE_WarrantNum, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(USE_WarrantByk9, Boolean)
            If (USE_DutyStat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(USE_DutyStat, String)
            End If
            If (USE_GroundCond Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(USE_GroundCond, String)
            End If
            If (USE_Weather1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(USE_Weather1, String)
            End If
            If (USE_Weather2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(USE_Weather2, String)
            End If
            If (USE_Temp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(USE_Temp, String)
            End If
            If (USE_Wind Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(USE_Wind, String)
            End If
            If (USE_Arrests Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(USE_Arrests, String)
            End If
            If (USE_NumArrests.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(USE_NumArrests.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (USE_CompTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(USE_CompTime.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (USE_UnCompTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(USE_UnCompTime.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (USE_Narrative Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(USE_Narrative, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(USE_ActPresent, Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(USE_IsNew, Boolean)
            ' USE_Stamp fills index 40, the last SET value; the WHERE side starts at the next
            ' index.
            If (USE_Stamp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(USE_Stamp.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            ' From index 41 the WHERE side begins. Original_USE_ID is bound with no IsNull flag,
            ' so a Nothing key becomes USE_ID = NULL, which matches no row, and the call returns
            ' 0.
            If (Original_USE_ID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_USE_ID, String)
            End If
            ' Each nullable original fills a flag and a value. Nothing sets the flag to 1 and the
            ' value to DBNull, so only the IS NULL branch can match. A value sets the flag to 0,
            ' so only the equality branch can. The flag is boxed as an Object holding an Integer,
            ' matching the Integer type InitAdapter gave every IsNull_ parameter.
            If (Original_USE_AgyNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_USE_AgyNum, String)
            End If
            ' For Nullable originals the test is HasValue, so the 0 branch comes first. A present
            ' Original_USE_Date sets 44 to 0 and 45 to that date; an empty one sets 44 to 1 and 45
            ' to DBNull.
            If (Original_USE_Date.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_USE_Date.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_LocAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_USE_LocAddress, String)
            End If
            If (Original_USE_LocCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_USE_LocCity, String)
            End If
            If (Original_USE_District Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_USE_District, String)
            End If
            If (Original_USE_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_USE_Type, String)
            End If
            If (Original_USE_DepartTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_USE_DepartTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_ArriveTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_USE_ArriveTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_ClearTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_USE_ClearTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            ' The original TotTime is compared as an exact Decimal, so 1.5 will not match a stored
            ' 1.50001.
            If (Original_USE_TotTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_USE_TotTime.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_ReqOfficer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_USE_ReqOfficer, String)
            End If
            If (Original_USE_ReqAgy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_USE_ReqAgy, String)
            End If
            If (Original_USE_ReqFor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_USE_ReqFor, String)
            End If
            ' Handler uses 68 and 69 and K9 uses 70 and 71. Swapping two of these blocks would
            ' compare each value against the other column.
            If (Original_USE_Handler Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_USE_Handler, String)
            End If
            If (Original_USE_K9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_USE_K9, String)
            End If
            If (Original_USE_Count.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_USE_Count.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_BegMiles.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_USE_BegMiles.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_EndMiles.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_USE_EndMiles.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_TotMiles.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_USE_TotMiles.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_Team Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_USE_Team, String)
            End If
            If (Original_USE_UOF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_USE_UOF, String)
            End If
            If (Original_USE_ReqMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_USE_ReqMethod, String)
            End If
            ' Original_USE_Callout occupies the single index 86 with no flag, matching the plain
            ' equality in the WHERE text. From here the pair indices shift by one, so Warrant uses
            ' 87 and 88.
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_USE_Callout, Boolean)
            If (Original_USE_Warrant Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_USE_Warrant, String)
            End If
            If (Original_USE_WarrantNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_USE_WarrantNum, String)
            End If
            ' Index 91 likewise holds a single value, for WarrantByk9; DutyStat's pair follows at
            ' 92 and 93.
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_USE_WarrantByk9, Boolean)
            If (Original_USE_DutyStat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_USE_DutyStat, String)
            End If
            If (Original_USE_GroundCond Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_USE_GroundCond, String)
            End If
            If (Original_USE_Weather1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_USE_Weather1, String)
            End If
            If (Original_USE_Weather2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_USE_Weather2, String)
            End If
            If (Original_USE_Temp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_USE_Temp, String)
            End If
            If (Original_USE_Wind Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_USE_Wind, String)
            End If
            If (Original_USE_Arrests Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_USE_Arrests, String)
            End If
            ' NumArrests, CompTime and UnCompTime follow as pairs at 106–107, 108–109 and 110–111.
            If (Original_USE_NumArrests.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_USE_NumArrests.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_CompTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_USE_CompTime.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_USE_UnCompTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_USE_UnCompTime.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            ' Indices 112 and 113 are the last two plain-equality booleans. Because there is no
            ' Original_USE_Narrative argument, a caller cannot make this overload check that
            ' column.
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_USE_ActPresent, Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_USE_IsNew, Boolean)
            ' The final pair, 114 and 115, for USE_Stamp, completes all 116 parameters before the
            ' command runs.
            If (Original_USE_Stamp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_USE_Stamp.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            ' The state is captured before any Open, so the Finally block can leave the connection
            ' as it found it: a connection the caller had opened stays open, and one that was
            ' closed is closed again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' ConnectionState is a flags enumeration, so Open is tested with And rather than
            ' equality. A state of Open Or Executing still counts as open and is not reopened,
            ' while Closed (0) And Open gives 0 and triggers Open.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' If Open throws, it does so before the Try, so the Finally block never runs and
                ' there is nothing to close.
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' ExecuteNonQuery returns the number of rows affected: 1 when the WHERE found the
                ' row unchanged, 0 when the key is gone or any compared original differs. Unlike
                ' Adapter.Update, this path raises no concurrency exception, so callers have to
                ' check for 0 themselves.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The previous state is compared with Closed exactly, so only a connection this
                ' method opened gets closed; any other prior state is left as it was.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
