Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class trainingactsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first use of the Adapter property and kept for the life of the component. It
        ''' carries the table mapping and the fixed insert, update and delete commands. Its
        ''' SelectCommand is not fixed: whichever fill method runs replaces it.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' The one connection shared by every command this class builds. It is created lazily from
        ''' the application setting unless a caller assigns one through Connection first.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Query commands, indexed by position. FillByTngID relies on entry 0 being the
        ''' TNG_ID-filtered select built in InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Read by both fill methods to decide whether the target table is emptied before loading.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Marked so the debugger steps over this member instead of into it; the other members of
        ''' this class carry the same mark.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Nothing database-related is created here, because the adapter, the connection and
            ' the query commands are each built lazily on first access.
            MyBase.New()
            ' With the default of True, a fill replaces the table's contents instead of adding to
            ' them. Callers must set it to False to gather the results of several fills into one
            ' table.
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Every use of the adapter inside the class goes through this getter. So the first call to
        ''' Fill, FillByTngID or Update, or the first assignment to Connection, is what runs
        ''' InitAdapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' InitAdapter reads Connection itself, so the first access here may also create
                ' the connection from settings.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so only code in this assembly can read or replace the connection. The setter
        ''' repoints each existing command, which keeps every command on a single connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Because creation is lazy, a connection assigned before first use replaces the
                ' settings-based one, and the settings-based one is never created.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is stored before the commands are touched. Reading Adapter or
                ' CommandCollection below may run InitAdapter or InitCommandCollection for the
                ' first time. Those read Connection, so they pick up this new value instead of
                ' building a settings-based connection.
                Me._connection = value
                ' The null checks skip any of the three write commands that is not set. As built
                ' by InitAdapter, all three are present.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks the query commands by index; InitCommandCollection builds one. The
                ' unfiltered select built by Fill is not in this collection, but Fill creates it
                ' anew from Connection on each call, so it follows the new value as well.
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
        ''' Protected, so derived adapters can reach the query commands. It is built lazily on first
        ''' read, including the read made by the Connection setter.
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
        ''' A plain flag with no side effects. A change takes effect at the next fill call.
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
        ''' Builds the adapter used for all reads and writes. The table mapping routes results into
        ''' the typed trainingacts table. The three write commands use positional ? placeholders, so
        ''' each command's parameters must be added in exactly the order their columns or markers
        ''' appear in its SQL text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the default source name DbDataAdapter gives an unnamed result set. This
            ' mapping ties it to the trainingacts table and its columns.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "trainingacts"
            ' Source and DataSet column names match one-to-one, so these mappings rename nothing.
            ' Renaming a database column means changing the source side here and in every SQL text
            ' of this class.
            tableMapping.ColumnMappings.Add("TngAct_ID", "TngAct_ID")
            tableMapping.ColumnMappings.Add("TNG_ID", "TNG_ID")
            tableMapping.ColumnMappings.Add("TngAct_Type", "TngAct_Type")
            tableMapping.ColumnMappings.Add("TngAct_Amount", "TngAct_Amount")
            tableMapping.ColumnMappings.Add("TngAct_Unit", "TngAct_Unit")
            tableMapping.ColumnMappings.Add("TngAct_Date", "TngAct_Date")
            tableMapping.ColumnMappings.Add("TngAct_Wgt", "TngAct_Wgt")
            tableMapping.ColumnMappings.Add("TngAct_WgtUnit", "TngAct_WgtUnit")
            tableMapping.ColumnMappings.Add("TngAct_WgtLbs", "TngAct_WgtLbs")
            tableMapping.ColumnMappings.Add("TngAct_BakeTime", "TngAct_BakeTime")
            tableMapping.ColumnMappings.Add("TngAct_Located", "TngAct_Located")
            tableMapping.ColumnMappings.Add("TngAct_Released", "TngAct_Released")
            tableMapping.ColumnMappings.Add("TngAct_EngProperly", "TngAct_EngProperly")
            tableMapping.ColumnMappings.Add("TngAct_HideLoc", "TngAct_HideLoc")
            tableMapping.ColumnMappings.Add("TngAct_NarcLoc", "TngAct_NarcLoc")
            tableMapping.ColumnMappings.Add("TngAct_Performance", "TngAct_Performance")
            tableMapping.ColumnMappings.Add("TngAct_Hgt", "TngAct_Hgt")
            tableMapping.ColumnMappings.Add("TngAct_Depth", "TngAct_Depth")
            tableMapping.ColumnMappings.Add("TngAct_Note", "TngAct_Note")
            tableMapping.ColumnMappings.Add("TngAct_HasParent", "TngAct_HasParent")
            tableMapping.ColumnMappings.Add("TngAct_IsNew", "TngAct_IsNew")
            tableMapping.ColumnMappings.Add("TngAct_Stamp", "TngAct_Stamp")
            tableMapping.ColumnMappings.Add("TngAct_SearchEval", "TngAct_SearchEval")
            tableMapping.ColumnMappings.Add("TngAct_IndicateEval", "TngAct_IndicateEval")
            tableMapping.ColumnMappings.Add("TngAct_DifficultyEval", "TngAct_DifficultyEval")
            tableMapping.ColumnMappings.Add("TngAct_TrackDistFt", "TngAct_TrackDistFt")
            tableMapping.ColumnMappings.Add("TngAct_TrackScentItemUsed", "TngAct_TrackScentItemUsed")
            tableMapping.ColumnMappings.Add("TngAct_TrackScentItem", "TngAct_TrackScentItem")
            tableMapping.ColumnMappings.Add("TngAct_DistractionExpl", "TngAct_DistractionExpl")
            tableMapping.ColumnMappings.Add("TngAct_TrackDistType", "TngAct_TrackDistType")
            tableMapping.ColumnMappings.Add("TngAct_TrackDistCommon", "TngAct_TrackDistCommon")
            ' Registered before Adapter returns, since the getter hands back the adapter only
            ' after InitAdapter has finished. So no Fill or Update can run without the mapping.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Each write command is tied to the shared connection at creation. Later Connection
            ' assignments repoint it through the setter.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes by key alone. Only TngAct_ID is compared, so the stored row is removed
            ' however its other columns have changed since it was read.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `trainingacts` WHERE (`TngAct_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Binds the row's Original version of TngAct_ID, the key as it was loaded. So a row
            ' whose ID was edited in memory and then deleted still removes the stored row under
            ' its old key. With size 0, an input parameter is sized from the value bound to it.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TngAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' The insert sends every column, TngAct_ID included, so each new row must already
            ' carry its key. Nothing in this adapter generates one.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Column order in this list defines parameter order. OLE DB binds the ? markers by
            ' position, not by name, so the parameters added below must follow this exact
            ' sequence, one per column.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `trainingacts` (`TngAct_ID`, `TNG_ID`, `TngAct_Type`, `TngAct_Amount" & _
                "`, `TngAct_Unit`, `TngAct_Date`, `TngAct_Wgt`, `TngAct_WgtUnit`, `TngAct_WgtLbs`" & _
                ", `TngAct_BakeTime`, `TngAct_Located`, `TngAct_Released`, `TngAct_EngProperly`, " & _
                "`TngAct_HideLoc`, `TngAct_NarcLoc`, `TngAct_Performance`, `TngAct_Hgt`, `TngAct_" & _
                "Depth`, `TngAct_Note`, `TngAct_HasParent`, `TngAct_IsNew`, `TngAct_Stamp`, `TngA" & _
                "ct_SearchEval`, `TngAct_IndicateEval`, `TngAct_DifficultyEval`, `TngAct_TrackDis" & _
                "tFt`, `TngAct_TrackScentItemUsed`, `TngAct_TrackScentItem`, `TngAct_DistractionE" & _
                "xpl`, `TngAct_TrackDistType`, `TngAct_TrackDistCommon`) VALUES (?, ?, ?, ?, ?, ?" & _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each insert parameter reads the row's Current version, the values as edited. Its
            ' OleDbType decides how the provider converts the value: VarWChar for short text, and
            ' Integer, Decimal, Date and Boolean for the typed columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Integer here and for the three Eval columns, so the typed row values must convert to
            ' whole numbers.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Amount", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Amount", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Unit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Unit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Date, as for TngAct_Stamp below; both carry date values, not text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Wgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Positional binding in practice: if this parameter and the TngAct_Wgt one above were
            ' added in swapped order, the weight would be bound to the TngAct_Wgt marker's
            ' neighbour, TngAct_WgtUnit, and the unit text to TngAct_Wgt. The result would be a
            ' conversion failure or wrong stored data.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_WgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_WgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_WgtLbs", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_WgtLbs", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_BakeTime", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_BakeTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Boolean, like TngAct_Released, TngAct_HasParent, TngAct_IsNew and
            ' TngAct_TrackScentItemUsed. These bind as true or false, not as text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Located", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Located", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Released", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Released", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_EngProperly", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_EngProperly", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_HideLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_HideLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_NarcLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_NarcLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Performance", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Performance", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Hgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Hgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Depth", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Depth", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' TngAct_Note alone is bound as LongVarWChar, the OLE DB long-text type, in both the
            ' insert and the update. Every other text column is VarWChar.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Note", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Note", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_SearchEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_SearchEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_IndicateEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_IndicateEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_DifficultyEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_DifficultyEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Decimal, matching TngAct_Wgt and TngAct_WgtLbs; these three are the fractional
            ' numeric columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackDistFt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackDistFt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackScentItemUsed", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackScentItemUsed", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackScentItem", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackScentItem", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_DistractionExpl", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_DistractionExpl", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackDistType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackDistType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackDistCommon", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackDistCommon", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The update rewrites every column, the key included, and finds the row by the
            ' original key.
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Example: a row loaded with TngAct_ID "A" and edited to "B" runs SET TngAct_ID = 'B',
            ' … WHERE TngAct_ID = 'A', moving the stored row to the new key. No other original
            ' values are compared, so the last Update to a given key overwrites whatever is
            ' stored.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `trainingacts` SET `TngAct_ID` = ?, `TNG_ID` = ?, `TngAct_Type` = ?, `Tng" & _
                "Act_Amount` = ?, `TngAct_Unit` = ?, `TngAct_Date` = ?, `TngAct_Wgt` = ?, `TngAct" & _
                "_WgtUnit` = ?, `TngAct_WgtLbs` = ?, `TngAct_BakeTime` = ?, `TngAct_Located` = ?," & _
                " `TngAct_Released` = ?, `TngAct_EngProperly` = ?, `TngAct_HideLoc` = ?, `TngAct_" & _
                "NarcLoc` = ?, `TngAct_Performance` = ?, `TngAct_Hgt` = ?, `TngAct_Depth` = ?, `T" & _
                "ngAct_Note` = ?, `TngAct_HasParent` = ?, `TngAct_IsNew` = ?, `TngAct_Stamp` = ?," & _
                " `TngAct_SearchEval` = ?, `TngAct_IndicateEval` = ?, `TngAct_DifficultyEval` = ?" & _
                ", `TngAct_TrackDistFt` = ?, `TngAct_TrackScentItemUsed` = ?, `TngAct_TrackScentI" & _
                "tem` = ?, `TngAct_DistractionExpl` = ?, `TngAct_TrackDistType` = ?, `TngAct_Trac" & _
                "kDistCommon` = ? WHERE (`TngAct_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The SET parameters follow the same columns in the same order as the insert list,
            ' bound from Current values. The WHERE marker comes last in the text, so its parameter
            ' must be added last.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Amount", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Amount", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Unit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Unit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Wgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_WgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_WgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_WgtLbs", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_WgtLbs", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_BakeTime", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_BakeTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Located", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Located", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Released", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Released", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_EngProperly", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_EngProperly", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_HideLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_HideLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_NarcLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_NarcLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Performance", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Performance", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Hgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Hgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Depth", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Depth", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Note", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Note", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_SearchEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_SearchEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_IndicateEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_IndicateEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_DifficultyEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_DifficultyEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackDistFt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackDistFt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackScentItemUsed", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackScentItemUsed", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackScentItem", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackScentItem", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_DistractionExpl", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_DistractionExpl", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackDistType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackDistType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAct_TrackDistCommon", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_TrackDistCommon", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The update's only Original-version parameter. It reads the same source column as the
            ' first SET parameter but takes the pre-edit value, which is what lets a key change
            ' find the stored row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TngAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAct_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Creates the connection object without opening it. DbDataAdapter opens a closed
            ' connection for each Fill or Update and closes it again, so no connection stays open
            ' between calls.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from the WELDEFENConnectionString application setting.
            ' To use another database, change that setting or assign Connection before first use.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the bound in New OleDbCommand(0) {} is the upper index, so this
            ' allocates a one-element array whose only slot is index 0.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            ' Reads Connection, which returns any connection assigned beforehand, or else creates
            ' the settings-based one.
            Me._commandCollection(0).Connection = Me.Connection
            ' Same columns, in the same order, as the unfiltered select in Fill, so both fill
            ' paths load rows of identical shape into the same typed table. The single ? takes its
            ' value from the one parameter added below.
            Me._commandCollection(0).CommandText = "SELECT TngAct_ID, TNG_ID, TngAct_Type, TngAct_Amount, TngAct_Unit, TngAct_Date, " & _
                "TngAct_Wgt, TngAct_WgtUnit, TngAct_WgtLbs, TngAct_BakeTime, TngAct_Located, TngA" & _
                "ct_Released, TngAct_EngProperly, TngAct_HideLoc, TngAct_NarcLoc, TngAct_Performa" & _
                "nce, TngAct_Hgt, TngAct_Depth, TngAct_Note, TngAct_HasParent, TngAct_IsNew, TngA" & _
                "ct_Stamp, TngAct_SearchEval, TngAct_IndicateEval, TngAct_DifficultyEval, TngAct_" & _
                "TrackDistFt, TngAct_TrackScentItemUsed, TngAct_TrackScentItem, TngAct_Distractio" & _
                "nExpl, TngAct_TrackDistType, TngAct_TrackDistCommon FROM trainingacts WHERE (TNG" & _
                "_ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Declared as WChar with size 50, unlike the size-0 VarWChar binding TNG_ID has in the
            ' write commands. FillByTngID sets this parameter's value on each call.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' Marked as the default fill method for data-object designers. It loads only the
        ''' activities whose TNG_ID equals the argument and returns the number of rows the adapter
        ''' loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function FillByTngID(ByVal dataTable As WELDEFENDataSet.trainingactsDataTable, ByVal TNG_ID As String) As Integer
            ' Reassigned on every call because the unfiltered Fill replaces SelectCommand with its
            ' own parameterless command. Without this line, a call made after Fill would fail at
            ' Parameters(0), and a first-ever call would find no select command at all.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing becomes DBNull because the parameter needs a database null, not a .NET null.
            ' The query then compares TNG_ID = NULL, which under SQL's three-valued logic matches
            ' no row, so the fill loads nothing.
            If (TNG_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_ID, String)
            End If
            ' Clearing happens before the query runs, so if Fill throws, the table is left empty
            ' instead of keeping its earlier rows.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill returns the count of rows added or refreshed, not the table's total. With
            ' ClearBeforeFill False, the table may hold more rows than this.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.trainingactsDataTable) As Integer
            ' Writes pending changes row by row. Added rows run InsertCommand, Modified rows
            ' UpdateCommand and Deleted rows DeleteCommand; unchanged rows are skipped, and each
            ' row that succeeds has its changes accepted. If a command affects zero rows, such as
            ' deleting a key no longer stored, the adapter raises DBConcurrencyException and
            ' stops. Rows already written stay written, and the rest stay pending. The return
            ' value is the number of rows written.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
