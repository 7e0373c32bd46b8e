Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class usageactsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter. WithEvents allows handlers for its row-update events
        ''' to be declared with Handles elsewhere in the partial class.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' One connection reference is shared by the insert, update and delete commands and by both
        ''' stored queries. Assigning Connection repoints all of them together.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds two stored queries: slot 0 reads every row and slot 1 reads the rows for one
        ''' USE_ID. Fill and FillByUsageID choose between them by fixed index, so the slot numbers
        ''' must not shift.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            ' True by default, so each fill replaces the table's contents instead of adding to
            ' them.
            Me.ClearBeforeFill = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The first access builds the table mapping and the three write commands in one
                ' step. Later reads return the same adapter.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Because creation is lazy, a caller who assigns Connection before first use never
                ' causes a connection to be built from settings.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is set first, because reading Me.Adapter below may run InitAdapter,
                ' which reads Me.Connection; with the field already set, the new commands bind to
                ' this value. Assigning Nothing leaves the commands with no connection, while a
                ' later read of the getter builds a fresh one from settings.
                Me._connection = value
                ' Each write command holds its own connection reference, so the insert, delete and
                ' update commands are updated one by one.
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
                ' This loop visits both query slots and skips any slot that is Nothing. Reading
                ' CommandCollection here can create the queries, already bound to the new value,
                ' so the check is what protects slots not yet filled.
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
                ' The queries are built on first access. Once built, they keep whatever connection
                ' they were given until the Connection setter changes it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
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
        ''' Builds the mapping from query results to the DataSet table, plus the three parameterised
        ''' statements that Update uses to write rows back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            ' The adapter names the first result set "Table"; mapping it sends query rows into the
            ' "usageacts" DataSet table. The 27 column mappings below keep each source name
            ' unchanged. A column added to the queries would also need entries in the insert and
            ' update lists below to be written back.
            tableMapping.DataSetTable = "usageacts"
            tableMapping.ColumnMappings.Add("UseAct_ID", "UseAct_ID")
            tableMapping.ColumnMappings.Add("USE_ID", "USE_ID")
            tableMapping.ColumnMappings.Add("UseAct_Type", "UseAct_Type")
            tableMapping.ColumnMappings.Add("UseAct_Notes", "UseAct_Notes")
            tableMapping.ColumnMappings.Add("UseAct_Date", "UseAct_Date")
            tableMapping.ColumnMappings.Add("UseAct_Count", "UseAct_Count")
            tableMapping.ColumnMappings.Add("UseAct_Wgt", "UseAct_Wgt")
            tableMapping.ColumnMappings.Add("UseAct_WgtUnit", "UseAct_WgtUnit")
            tableMapping.ColumnMappings.Add("UseAct_WgtLbs", "UseAct_WgtLbs")
            tableMapping.ColumnMappings.Add("UseAct_Value", "UseAct_Value")
            tableMapping.ColumnMappings.Add("UseAct_JailLoc", "UseAct_JailLoc")
            tableMapping.ColumnMappings.Add("UseAct_LocType", "UseAct_LocType")
            tableMapping.ColumnMappings.Add("UseAct_FindType", "UseAct_FindType")
            tableMapping.ColumnMappings.Add("UseAct_PropertyNum", "UseAct_PropertyNum")
            tableMapping.ColumnMappings.Add("UseAct_Amount", "UseAct_Amount")
            tableMapping.ColumnMappings.Add("UseAct_ProperRelease", "UseAct_ProperRelease")
            tableMapping.ColumnMappings.Add("UseAct_HasParent", "UseAct_HasParent")
            tableMapping.ColumnMappings.Add("UseAct_IsNew", "UseAct_IsNew")
            tableMapping.ColumnMappings.Add("UseAct_Stamp", "UseAct_Stamp")
            tableMapping.ColumnMappings.Add("UseAct_SearchEval", "UseAct_SearchEval")
            tableMapping.ColumnMappings.Add("UseAct_IndicateEval", "UseAct_IndicateEval")
            tableMapping.ColumnMappings.Add("UseAct_DifficultyEval", "UseAct_DifficultyEval")
            tableMapping.ColumnMappings.Add("UseAct_TrackDistFt", "UseAct_TrackDistFt")
            tableMapping.ColumnMappings.Add("UseAct_TrackScentItemUsed", "UseAct_TrackScentItemUsed")
            tableMapping.ColumnMappings.Add("UseAct_TrackScentItem", "UseAct_TrackScentItem")
            tableMapping.ColumnMappings.Add("UseAct_TrackDistType", "UseAct_TrackDistType")
            tableMapping.ColumnMappings.Add("UseAct_TrackDistCommon", "UseAct_TrackDistCommon")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Only the key is compared, so the delete goes ahead even if other columns changed in
            ' the database after the row was loaded. If no row has that key, the adapter treats
            ' the zero-row result as a concurrency error.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `usageacts` WHERE (`UseAct_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The Original version supplies UseAct_ID as it was loaded, so a row whose key was
            ' edited before deletion is still matched in the database.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_UseAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The 27 ? marks are filled strictly by position from the parameters added below, in
            ' the order of this column list. Reordering one list without the other would write
            ' values into the wrong columns.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `usageacts` (`UseAct_ID`, `USE_ID`, `UseAct_Type`, `UseAct_Notes`, `" & _
                "UseAct_Date`, `UseAct_Count`, `UseAct_Wgt`, `UseAct_WgtUnit`, `UseAct_WgtLbs`, `" & _
                "UseAct_Value`, `UseAct_JailLoc`, `UseAct_LocType`, `UseAct_FindType`, `UseAct_Pr" & _
                "opertyNum`, `UseAct_Amount`, `UseAct_ProperRelease`, `UseAct_HasParent`, `UseAct" & _
                "_IsNew`, `UseAct_Stamp`, `UseAct_SearchEval`, `UseAct_IndicateEval`, `UseAct_Dif" & _
                "ficultyEval`, `UseAct_TrackDistFt`, `UseAct_TrackScentItemUsed`, `UseAct_TrackSc" & _
                "entItem`, `UseAct_TrackDistType`, `UseAct_TrackDistCommon`) VALUES (?, ?, ?, ?, " & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' UseAct_ID is taken as text from the row's current version. Nothing in this class
            ' generates it, so whatever key the row holds is what gets inserted.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' USE_ID is the column that the second stored query filters on, so it links these rows
            ' to the value passed to FillByUsageID.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' A VarWChar parameter with size 0 takes its length from the value actually bound, so
            ' text of any length is passed through to the provider unchanged.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Notes", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Notes", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The OleDbType tells the provider how to convert the row value. This one is a date;
            ' Integer, Decimal and Boolean follow below for the counts, weights, evaluations and
            ' flags. A DBNull in the row is sent as NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Count", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The weight, the weight in pounds and the value are each sent as Decimal, and each
            ' comes straight from its own column; no figure is derived from another here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Wgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_WgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_WgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_WgtLbs", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_WgtLbs", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Value", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Value", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_JailLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_JailLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_LocType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_LocType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_FindType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_FindType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_PropertyNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_PropertyNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Amount", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Amount", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The Boolean parameters map the row's true or false flags to the database's yes/no
            ' values. Like every other insert parameter, they come from the Current version.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_ProperRelease", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_ProperRelease", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_SearchEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_SearchEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_IndicateEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_IndicateEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_DifficultyEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_DifficultyEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackDistFt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackDistFt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackScentItemUsed", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackScentItemUsed", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackScentItem", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackScentItem", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackDistType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackDistType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackDistCommon", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackDistCommon", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The update command is built after insert so that each of the three write commands is
            ' in place before the adapter is first returned.
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list rewrites all 27 columns, key included, from the row's current values,
            ' while the WHERE clause matches the key as loaded. Example: a row read with UseAct_ID
            ' "X1" and changed to "X2" sends SET `UseAct_ID` = 'X2', … WHERE (`UseAct_ID` = 'X1').
            Me._adapter.UpdateCommand.CommandText = "UPDATE `usageacts` SET `UseAct_ID` = ?, `USE_ID` = ?, `UseAct_Type` = ?, `UseAct" & _
                "_Notes` = ?, `UseAct_Date` = ?, `UseAct_Count` = ?, `UseAct_Wgt` = ?, `UseAct_Wg" & _
                "tUnit` = ?, `UseAct_WgtLbs` = ?, `UseAct_Value` = ?, `UseAct_JailLoc` = ?, `UseA" & _
                "ct_LocType` = ?, `UseAct_FindType` = ?, `UseAct_PropertyNum` = ?, `UseAct_Amount" & _
                "` = ?, `UseAct_ProperRelease` = ?, `UseAct_HasParent` = ?, `UseAct_IsNew` = ?, `" & _
                "UseAct_Stamp` = ?, `UseAct_SearchEval` = ?, `UseAct_IndicateEval` = ?, `UseAct_D" & _
                "ifficultyEval` = ?, `UseAct_TrackDistFt` = ?, `UseAct_TrackScentItemUsed` = ?, `" & _
                "UseAct_TrackScentItem` = ?, `UseAct_TrackDistType` = ?, `UseAct_TrackDistCommon`" & _
                " = ? WHERE (`UseAct_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 1 to 27 fill the SET placeholders in order, matching the insert list one
            ' for one. A column added to the SET list must be added at the same position here.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Notes", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Notes", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Count", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Wgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_WgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_WgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_WgtLbs", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_WgtLbs", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Value", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Value", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_JailLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_JailLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_LocType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_LocType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_FindType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_FindType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_PropertyNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_PropertyNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Amount", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Amount", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_ProperRelease", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_ProperRelease", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_HasParent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_HasParent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_SearchEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_SearchEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_IndicateEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_IndicateEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_DifficultyEval", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_DifficultyEval", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackDistFt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackDistFt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackScentItemUsed", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackScentItemUsed", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackScentItem", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackScentItem", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackDistType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackDistType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UseAct_TrackDistCommon", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_TrackDistCommon", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The 28th parameter feeds the ? in the WHERE clause and must stay last; it reads the
            ' Original version so a changed key still finds its stored row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_UseAct_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UseAct_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string is read from the application settings at the moment the
            ' connection is built, so later changes to the setting do not reach an instance that
            ' already holds a connection.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A VB array declaration gives the upper index, so (1) makes two slots, indexes 0 and
            ' 1.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' This query lists the same columns in the same order as the filtered query, so both
            ' fill methods load rows of one shape into the same mapped table.
            Me._commandCollection(0).CommandText = "SELECT UseAct_ID, USE_ID, UseAct_Type, UseAct_Notes, UseAct_Date, UseAct_Count, " & _
                "UseAct_Wgt, UseAct_WgtUnit, UseAct_WgtLbs, UseAct_Value, UseAct_JailLoc, UseAct_" & _
                "LocType, UseAct_FindType, UseAct_PropertyNum, UseAct_Amount, UseAct_ProperReleas" & _
                "e, UseAct_HasParent, UseAct_IsNew, UseAct_Stamp, UseAct_SearchEval, UseAct_Indic" & _
                "ateEval, UseAct_DifficultyEval, UseAct_TrackDistFt, UseAct_TrackScentItemUsed, U" & _
                "seAct_TrackScentItem, UseAct_TrackDistType, UseAct_TrackDistCommon FROM usageact" & _
                "s"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' This query is identical to slot 0 except for the WHERE clause, which keeps only the
            ' rows whose USE_ID equals the single parameter.
            Me._commandCollection(1).CommandText = "SELECT UseAct_ID, USE_ID, UseAct_Type, UseAct_Notes, UseAct_Date, UseAct_Count, " & _
                "UseAct_Wgt, UseAct_WgtUnit, UseAct_WgtLbs, UseAct_Value, UseAct_JailLoc, UseAct_" & _
                "LocType, UseAct_FindType, UseAct_PropertyNum, UseAct_Amount, UseAct_ProperReleas" & _
                "e, UseAct_HasParent, UseAct_IsNew, UseAct_Stamp, UseAct_SearchEval, UseAct_Indic" & _
                "ateEval, UseAct_DifficultyEval, UseAct_TrackDistFt, UseAct_TrackScentItemUsed, U" & _
                "seAct_TrackScentItem, UseAct_TrackDistType, UseAct_TrackDistCommon FROM usageact" & _
                "s WHERE (USE_ID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Unlike the write commands, this parameter is declared as WChar with size 50, and its
            ' value is set by FillByUsageID rather than taken from a row. Its source column only
            ' matters if the command is used in an update.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.usageactsDataTable) As Integer
            ' Slot 0 reads the whole table; assigning it here replaces any filtered query left by
            ' an earlier FillByUsageID call.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                ' Rows are cleared only after the query is chosen and before it runs. A failing
                ' query therefore leaves the table empty when ClearBeforeFill is True.
                dataTable.Clear()
            End If
            ' The adapter opens the connection if it is closed, runs the query and returns the
            ' number of rows loaded.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByUsageID(ByVal dataTable As WELDEFENDataSet.usageactsDataTable, ByVal USE_ID As String) As Integer
            ' Both fill methods share one adapter, so each call must set its own query. Otherwise
            ' the query left by the previous call would run.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' A Nothing argument is sent as DBNull. Under SQL rules an equality test against NULL
            ' is never true, so such a call matches no rows. With ClearBeforeFill True, the table
            ' is then left empty.
            If (USE_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_ID, String)
            End If
            ' With ClearBeforeFill False, successive calls with different USE_ID values collect
            ' their rows in the same table.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows loaded for this USE_ID, which is zero when none match.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.usageactsDataTable) As Integer
            ' Sends every pending change in the table: added rows go through InsertCommand,
            ' modified rows through UpdateCommand and deleted rows through DeleteCommand.
            ' Unchanged rows send nothing. The result counts the rows written. An update or delete
            ' that affects no row raises a concurrency exception, which by default stops the
            ' remaining rows.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
