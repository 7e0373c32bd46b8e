Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class suspectsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Data adapter that holds the insert, update and delete commands plus whichever select
        ''' command the last fill assigned. It is created on first use through the Adapter property,
        ''' and declared WithEvents so its events can be handled with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' The single connection shared by every command in the adapter and in the command
        ''' collection. It stays Nothing until first read through Connection or replaced through its
        ''' setter.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Select commands used by the fill methods: index 0 returns every row and index 1 filters
        ''' by USE_ID. InitCommandCollection builds them lazily.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; the constructor sets it to True before any fill can
        ''' run.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Creates the component without touching the database; the adapter, connection and
        ''' commands are all built later, on first access to the properties that wrap them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            ' With True as the default, each fill empties the target table first, so after a fill
            ' the table holds only the rows that query returned.
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Returns the adapter, building its mappings and its insert, update and delete commands
        ''' the first time it is read. Every other member reaches the adapter through here rather
        ''' than through the field, so none of them sees it uninitialised.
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
        ''' Exposes the shared connection inside the assembly. Reading it creates one from the
        ''' application settings if none exists, and writing it points every existing command at the
        ''' new connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Because creation is lazy, the connection string is read from settings only when
                ' a connection is first needed, not at construction.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is stored before Adapter is read below. For a non-Nothing value,
                ' reading Adapter may run InitAdapter, which takes Me.Connection for its commands
                ' and so picks up the new value instead of building a connection from settings.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Repoints the select commands too; reading CommandCollection here also builds the
                ' array if it doesn't exist yet, so both fills then use the new connection. The
                ' adapter's SelectCommand needs no separate step because it is always one of these
                ' array entries.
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
        ''' Returns the two select commands, building them on first read. The fill methods index
        ''' into this array by position, so the order of entries set in InitCommandCollection is
        ''' part of their contract.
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
        ''' Controls whether Fill and FillByUsage call Clear on the target table before loading
        ''' rows; set it to False to accumulate the results of several fills in one table.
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
        
        ''' <summary>
        ''' Builds the adapter in one pass: a table mapping from the query result to the suspects
        ''' table, then a delete, an insert and an update command, each bound to the shared
        ''' connection. Reading Me.Connection here may itself create the connection from settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' Fill names the first result set "Table" by default, so mapping that source name to
            ' "suspects" makes rows land in the typed table. Each of the 22 columns keeps the same
            ' name on both sides.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "suspects"
            tableMapping.ColumnMappings.Add("SUS_ID", "SUS_ID")
            tableMapping.ColumnMappings.Add("SUS_Last", "SUS_Last")
            tableMapping.ColumnMappings.Add("SUS_First", "SUS_First")
            tableMapping.ColumnMappings.Add("SUS_Middle", "SUS_Middle")
            tableMapping.ColumnMappings.Add("SUS_DOB", "SUS_DOB")
            tableMapping.ColumnMappings.Add("SUS_SSN", "SUS_SSN")
            tableMapping.ColumnMappings.Add("SUS_HGT", "SUS_HGT")
            tableMapping.ColumnMappings.Add("SUS_WGT", "SUS_WGT")
            tableMapping.ColumnMappings.Add("SUS_Address", "SUS_Address")
            tableMapping.ColumnMappings.Add("SUS_JailedAt", "SUS_JailedAt")
            tableMapping.ColumnMappings.Add("SUS_City", "SUS_City")
            tableMapping.ColumnMappings.Add("SUS_State", "SUS_State")
            tableMapping.ColumnMappings.Add("SUS_Zip", "SUS_Zip")
            tableMapping.ColumnMappings.Add("SUS_Phone", "SUS_Phone")
            tableMapping.ColumnMappings.Add("USE_ID", "USE_ID")
            tableMapping.ColumnMappings.Add("SUS_Arrested", "SUS_Arrested")
            tableMapping.ColumnMappings.Add("SUS_Charges", "SUS_Charges")
            tableMapping.ColumnMappings.Add("SUS_DateOfOcc", "SUS_DateOfOcc")
            tableMapping.ColumnMappings.Add("SUS_HasParent", "SUS_HasParent")
            tableMapping.ColumnMappings.Add("SUS_IsNew", "SUS_IsNew")
            tableMapping.ColumnMappings.Add("SUS_Stamp", "SUS_Stamp")
            tableMapping.ColumnMappings.Add("SUS_Type", "SUS_Type")
            ' The adapter consults this mapping on both fill and update, so a column added to the
            ' queries also needs an entry here to reach the typed table.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Delete removes a row by its key alone, taking SUS_ID from the row's Original
            ' version. A row whose key was edited before it was deleted is therefore still found
            ' by the key it was loaded with.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `suspects` WHERE (`SUS_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' OLE DB binds parameters by position to the question marks, not by name, so this
            ' single parameter fills the one placeholder in the WHERE clause and its name only
            ' labels it. Size 0 lets the length follow the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_SUS_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' Insert sends all 22 columns from each added row's Current version. The column list
            ' in the SQL and the parameters added below must stay in the same order, or values go
            ' into the wrong columns or fail on a type mismatch.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `suspects` (`SUS_ID`, `SUS_Last`, `SUS_First`, `SUS_Middle`, `SUS_DO" & _
                "B`, `SUS_SSN`, `SUS_HGT`, `SUS_WGT`, `SUS_Address`, `SUS_JailedAt`, `SUS_City`, " & _
                "`SUS_State`, `SUS_Zip`, `SUS_Phone`, `USE_ID`, `SUS_Arrested`, `SUS_Charges`, `S" & _
                "US_DateOfOcc`, `SUS_HasParent`, `SUS_IsNew`, `SUS_Stamp`, `SUS_Type`) VALUES (?," & _
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Last", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Last", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_First", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_First", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Middle", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Middle", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' SUS_DOB, SUS_DateOfOcc and SUS_Stamp are sent as Date, SUS_HasParent and SUS_IsNew
            ' as Boolean, and every other column as a variable-length Unicode string. The same
            ' typing repeats in the update command.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_DOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_SSN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_HGT", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_HGT", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_WGT", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_WGT", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Address", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Address", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_JailedAt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_JailedAt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_City", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_City", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_State", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_State", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Zip", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Zip", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Phone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Phone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Arrested", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Arrested", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Charges", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Charges", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_DateOfOcc", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_DateOfOcc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Update rewrites all 22 columns, key included, and finds the stored row through the
            ' key in the WHERE clause. No other column is compared, so the write goes through
            ' whatever the other stored values have become since the fill.
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' There are 23 placeholders: the first 22 match the SET list in order and the last
            ' matches the WHERE clause, which is why Original_SUS_ID is added after SUS_Type.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `suspects` SET `SUS_ID` = ?, `SUS_Last` = ?, `SUS_First` = ?, `SUS_Middle" & _
                "` = ?, `SUS_DOB` = ?, `SUS_SSN` = ?, `SUS_HGT` = ?, `SUS_WGT` = ?, `SUS_Address`" & _
                " = ?, `SUS_JailedAt` = ?, `SUS_City` = ?, `SUS_State` = ?, `SUS_Zip` = ?, `SUS_P" & _
                "hone` = ?, `USE_ID` = ?, `SUS_Arrested` = ?, `SUS_Charges` = ?, `SUS_DateOfOcc` " & _
                "= ?, `SUS_HasParent` = ?, `SUS_IsNew` = ?, `SUS_Stamp` = ?, `SUS_Type` = ? WHERE" & _
                " (`SUS_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each SET parameter reads the row's Current version, that is, the values as edited in
            ' the table rather than as loaded.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Last", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Last", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_First", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_First", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Middle", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Middle", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_DOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_SSN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_HGT", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_HGT", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_WGT", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_WGT", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Address", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Address", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_JailedAt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_JailedAt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_City", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_City", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_State", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_State", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Zip", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Zip", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Phone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Phone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Arrested", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Arrested", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Charges", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Charges", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_DateOfOcc", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_DateOfOcc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SUS_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' This parameter reads SUS_ID's Original version while the first one reads its Current
            ' version, which lets a changed key be written. A row loaded with key "A" and edited
            ' to "B" is sent as SET SUS_ID = "B" ... WHERE SUS_ID = "A".
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_SUS_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SUS_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' Creates the shared connection from the WELDEFENConnectionString application setting. It
        ''' is left closed, and the adapter opens and closes it around each fill or update if it
        ''' isn't already open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the two select commands on the shared connection. Both return the same 22 columns
        ''' in the same order as the table mapping, so either can feed the same typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 1 gives a two-element array, with indexes 0 and 1.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0 has no WHERE clause and no parameters, so it returns every stored row.
            Me._commandCollection(0).CommandText = "SELECT SUS_ID, SUS_Last, SUS_First, SUS_Middle, SUS_DOB, SUS_SSN, SUS_HGT, SUS_W" & _
                "GT, SUS_Address, SUS_JailedAt, SUS_City, SUS_State, SUS_Zip, SUS_Phone, USE_ID, " & _
                "SUS_Arrested, SUS_Charges, SUS_DateOfOcc, SUS_HasParent, SUS_IsNew, SUS_Stamp, S" & _
                "US_Type FROM suspects"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1 adds a USE_ID filter with one positional placeholder, which FillByUsage sets
            ' before each run.
            Me._commandCollection(1).CommandText = "SELECT SUS_ID, SUS_Last, SUS_First, SUS_Middle, SUS_DOB, SUS_SSN, SUS_HGT, SUS_W" & _
                "GT, SUS_Address, SUS_JailedAt, SUS_City, SUS_State, SUS_Zip, SUS_Phone, USE_ID, " & _
                "SUS_Arrested, SUS_Charges, SUS_DateOfOcc, SUS_HasParent, SUS_IsNew, SUS_Stamp, S" & _
                "US_Type FROM suspects WHERE (USE_ID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Declared as a fixed-length WChar of size 50, unlike the VarWChar parameters of the
            ' write commands. Its value is assigned on each call rather than taken from a row.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' Default fill method for data-source tools. It points the adapter at the unfiltered
        ''' select, clears the table if ClearBeforeFill is set, then loads every row and returns how
        ''' many rows the adapter's Fill added or refreshed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.suspectsDataTable) As Integer
            ' SelectCommand is shared adapter state, so each fill method assigns its own command
            ' first; the one in effect is whichever fill ran last.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is False, existing rows stay. If the table defines a primary
            ' key, loaded rows with a matching key refresh those rows; otherwise they are added
            ' beside them.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The adapter opens the connection if it is closed and closes it afterwards, leaving
            ' an already open connection open. On an empty suspects table the result is 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads only the rows whose USE_ID equals the given string and returns the count the
        ''' adapter reports. The same clearing rule as Fill applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByUsage(ByVal dataTable As WELDEFENDataSet.suspectsDataTable, ByVal USE_ID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Nothing is sent as DBNull, and because an SQL comparison with NULL is never true,
            ' USE_ID = NULL matches no rows. A call with Nothing therefore returns 0 and, with
            ' ClearBeforeFill on, leaves the table empty.
            If (USE_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_ID, String)
            End If
            ' Clearing happens after the parameter is set but before the query runs, so if the
            ' query throws, the table has already been emptied; Fill behaves the same way.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Saves pending changes by row state: Added rows go through the insert command, Modified
        ''' rows through the update command and Deleted rows through the delete command. The return
        ''' value counts the rows written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.suspectsDataTable) As Integer
            ' Under the adapter's default settings, an update or delete that affects no row raises
            ' a DBConcurrencyException, for example when the stored row with the original SUS_ID
            ' has already been removed. Rows written before that point stay written and have their
            ' changes accepted.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
