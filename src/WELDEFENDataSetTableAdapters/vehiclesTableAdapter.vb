Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class vehiclesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on the first read of Adapter by InitAdapter, which sets its table mapping and its
        ''' Insert, Update and Delete commands. Its SelectCommand is not set there: each Fill method
        ''' points it at one of the CommandCollection queries just before loading.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' A single connection shared by the adapter's three write commands and by both select
        ''' queries. If no caller has set one first, it is created from the application setting on
        ''' first read of Connection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' The select queries. Index 0 reads the whole vehicles table and index 1 reads only the
        ''' rows for one USE_ID. InitCommandCollection builds the array on first read of
        ''' CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, each Fill method empties the target table before loading, so the table holds
        ''' only the latest query's rows. When False, fetched rows are added to the rows already
        ''' there.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only turns ClearBeforeFill on. The adapter, connection and commands all stay unbuilt
        ''' until first use, so creating this component does not touch the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Lazy accessor. The first read runs InitAdapter, which itself reads Connection, so
        ''' reading Adapter also creates the connection if none exists yet.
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
        ''' Friend, so only code in this assembly can swap the connection. On first read the getter
        ''' builds one from settings.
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
                ' The field is assigned before Adapter and CommandCollection are read below. If
                ' either is still unbuilt, its lazy initializer reads Connection and so picks up
                ' this new value instead of building a settings-based connection.
                Me._connection = value
                ' The write commands are repointed so that Update runs on the same connection as
                ' the Fill methods.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection here builds it if needed. The loop then repoints both
                ' select queries (indices 0 and 1), so later Fill and FillByUsage calls run on the
                ' new connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' The first read builds both queries, and each takes whatever Connection returns
                ' at that moment.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Fill and FillByUsage read this right before each load, so a change affects only later
        ''' calls.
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
            ' Every command created below takes the connection from the Connection property, so
            ' calling this also creates the default connection when none has been set.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' DbDataAdapter.Fill names its first result set "Table" by default. Mapping that name
            ' to the DataSet table "vehicles" lets Fill and Update find the typed table. Each
            ' column mapping is one-to-one, so renaming a column in the queries needs the matching
            ' change here.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vehicles"
            tableMapping.ColumnMappings.Add("VEH_ID", "VEH_ID")
            tableMapping.ColumnMappings.Add("USE_ID", "USE_ID")
            tableMapping.ColumnMappings.Add("VEH_Owner", "VEH_Owner")
            tableMapping.ColumnMappings.Add("VEH_OtherOperator", "VEH_OtherOperator")
            tableMapping.ColumnMappings.Add("VEH_LICnum", "VEH_LICnum")
            tableMapping.ColumnMappings.Add("VEH_LICstate", "VEH_LICstate")
            tableMapping.ColumnMappings.Add("VEH_LICyear", "VEH_LICyear")
            tableMapping.ColumnMappings.Add("VEH_LICtype", "VEH_LICtype")
            tableMapping.ColumnMappings.Add("VEH_Year", "VEH_Year")
            tableMapping.ColumnMappings.Add("VEH_Make", "VEH_Make")
            tableMapping.ColumnMappings.Add("VEH_Model", "VEH_Model")
            tableMapping.ColumnMappings.Add("VEH_Style", "VEH_Style")
            tableMapping.ColumnMappings.Add("VEH_VIN", "VEH_VIN")
            tableMapping.ColumnMappings.Add("VEH_Color1", "VEH_Color1")
            tableMapping.ColumnMappings.Add("VEH_Color2", "VEH_Color2")
            tableMapping.ColumnMappings.Add("VEH_HasParent", "VEH_HasParent")
            tableMapping.ColumnMappings.Add("VEH_IsNew", "VEH_IsNew")
            tableMapping.ColumnMappings.Add("VEH_Stamp", "VEH_Stamp")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes by key alone, using the row's original VEH_ID. A row whose VEH_ID was edited
            ' before it was deleted therefore still removes the record as it was stored.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `vehicles` WHERE (`VEH_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Size 0 lets the provider take the length from the value. SourceColumn VEH_ID with
            ' DataRowVersion.Original binds the value the row had when it was loaded or last
            ' accepted, not the edited one.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VEH_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' OleDb binds the ? placeholders by position, not by parameter name. The 18 parameters
            ' added below must therefore stay in the same order as the 18 columns listed here.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `vehicles` (`VEH_ID`, `USE_ID`, `VEH_Owner`, `VEH_OtherOperator`, `V" & _
                "EH_LICnum`, `VEH_LICstate`, `VEH_LICyear`, `VEH_LICtype`, `VEH_Year`, `VEH_Make`" & _
                ", `VEH_Model`, `VEH_Style`, `VEH_VIN`, `VEH_Color1`, `VEH_Color2`, `VEH_HasParen" & _
                "t`, `VEH_IsNew`, `VEH_Stamp`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                "?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each insert parameter reads the Current version of its column from the added row.
            ' Text columns are VarWChar, the two flags are Boolean and VEH_Stamp is Date.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Owner", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Owner", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_OtherOperator", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_OtherOperator", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICnum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICnum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICstate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICstate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICyear", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICyear", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICtype", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICtype", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Year", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Year", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Make", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Make", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Model", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Model", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Style", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Style", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_VIN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_VIN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Color1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Color1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Color2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Color2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list writes all 18 columns from the row's current values, VEH_ID included,
            ' while the WHERE matches the original VEH_ID, so an edit can change the key itself.
            ' The original values of the other columns take no part in finding the row.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `vehicles` SET `VEH_ID` = ?, `USE_ID` = ?, `VEH_Owner` = ?, `VEH_OtherOpe" & _
                "rator` = ?, `VEH_LICnum` = ?, `VEH_LICstate` = ?, `VEH_LICyear` = ?, `VEH_LICtyp" & _
                "e` = ?, `VEH_Year` = ?, `VEH_Make` = ?, `VEH_Model` = ?, `VEH_Style` = ?, `VEH_V" & _
                "IN` = ?, `VEH_Color1` = ?, `VEH_Color2` = ?, `VEH_HasParent` = ?, `VEH_IsNew` = " & _
                "?, `VEH_Stamp` = ? WHERE (`VEH_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 1 to 18 follow the SET list in order. The 19th, added last, fills the
            ' single WHERE placeholder.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Owner", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Owner", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_OtherOperator", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_OtherOperator", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICnum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICnum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICstate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICstate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICyear", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICyear", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_LICtype", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_LICtype", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Year", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Year", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Make", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Make", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Model", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Model", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Style", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Style", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_VIN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_VIN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Color1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Color1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Color2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Color2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VEH_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Uses the same source column and Original version as the delete parameter. For a row
            ' loaded with VEH_ID "A" and then edited to "B", the first parameter binds "B" and
            ' this one binds "A", so the stored "A" record becomes "B".
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VEH_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VEH_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' The connection is created here but not opened. DbDataAdapter.Fill and Update open a
            ' closed connection for the call and close it again afterwards.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string is read from My.Settings each time a default connection is
            ' built.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' VB array bounds give the upper index, so (1) makes two slots, 0 and 1. Adding a
            ' query needs a larger bound and a Fill method that selects the new index.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Unfiltered read of all 18 mapped columns. Fill uses it.
            Me._commandCollection(0).CommandText = "SELECT VEH_ID, USE_ID, VEH_Owner, VEH_OtherOperator, VEH_LICnum, VEH_LICstate, V" & _
                "EH_LICyear, VEH_LICtype, VEH_Year, VEH_Make, VEH_Model, VEH_Style, VEH_VIN, VEH_" & _
                "Color1, VEH_Color2, VEH_HasParent, VEH_IsNew, VEH_Stamp FROM vehicles"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Same column list as index 0 with one positional filter on USE_ID. FillByUsage uses
            ' it.
            Me._commandCollection(1).CommandText = "SELECT VEH_ID, USE_ID, VEH_Owner, VEH_OtherOperator, VEH_LICnum, VEH_LICstate, V" & _
                "EH_LICyear, VEH_LICtype, VEH_Year, VEH_Make, VEH_Model, VEH_Style, VEH_VIN, VEH_" & _
                "Color1, VEH_Color2, VEH_HasParent, VEH_IsNew, VEH_Stamp FROM vehicles WHERE (USE" & _
                "_ID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' A fixed-length WChar parameter of size 50. FillByUsage sets its Value before every
            ' run.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' The default fill for designers. It points SelectCommand at query 0, clears the table if
        ''' ClearBeforeFill is set, and returns the count from DbDataAdapter.Fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.vehiclesDataTable) As Integer
            ' SelectCommand stays set after the call until the next Fill method replaces it.
            ' Update does not use it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The count is the rows fetched in this call, not the table's total. For example, with
            ' ClearBeforeFill False, 5 rows already present and 3 rows with new keys fetched, it
            ' returns 3 while the table holds 8.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Follows the same steps as Fill, but runs query 1 with the USE_ID argument bound to its
        ''' only placeholder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByUsage(ByVal dataTable As WELDEFENDataSet.vehiclesDataTable, ByVal USE_ID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Nothing is sent as DBNull. In SQL a comparison with NULL is never true, so such a
            ' call loads no rows, and with ClearBeforeFill True it leaves the table empty.
            If (USE_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_ID, String)
            End If
            ' Clearing happens after the parameter is bound but before the query runs. If the
            ' query then throws, the table has already been emptied.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends every Added, Modified and Deleted row through the Insert, Update and Delete
        ''' commands built in InitAdapter, and returns the number of rows written. DbDataAdapter
        ''' raises DBConcurrencyException when an update or delete affects no row, for example when
        ''' the original VEH_ID is no longer in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.vehiclesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
