Namespace DsTngReportTableAdapters
    
    '''<summary>
    '''Fills UsageActs, the usage activity report: USEMain joined with its usageacts (WELDEFEN.mdb).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class UsageActsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built lazily by InitAdapter on the first read of Adapter. Every Fill method reuses this
        ''' one adapter and only swaps its SelectCommand, so after any call the adapter still points
        ''' at the command that call used. Declaring it WithEvents lets the partial class attach
        ''' Handles clauses to its events.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Created on demand by InitConnection from the application setting, or replaced through
        ''' the Connection setter. All nineteen commands share this one object, so any change must
        ''' go through the setter to keep them in step.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Nineteen prepared SELECT commands, indexes 0 to 18, all built together by
        ''' InitCommandCollection. Each public Fill method is hard-wired to one index. Inserting or
        ''' reordering slots would point methods at the wrong query and the wrong parameter list
        ''' without any compile error.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, each Fill method empties the target table before loading it. When False, new
        ''' rows are added to what the table already holds.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' The constructor leaves the adapter, the connection and the commands as Nothing until
        ''' first use. Creating the component therefore touches neither the application settings nor
        ''' the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Clearing is on by default, so each Fill replaces the table's contents unless a
            ' caller turns it off after construction.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Exposes the shared adapter and creates it, with its table mapping, on first access. No
        ''' SelectCommand is set here; every Fill method assigns one before it calls Fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The adapter is built once per instance. Later reads return the same adapter, and
                ' its SelectCommand and table mapping persist between Fill calls.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Reading this property creates the default connection if none exists yet. Writing it
        ''' replaces the connection on every command in the collection, so this setter is how the
        ''' adapter is pointed at a different database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' This branch runs only when no connection has been set or built yet. A connection
                ' supplied through the setter is kept and never replaced here.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field must be assigned before the loop. Reading CommandCollection below may
                ' run InitCommandCollection, which reads Me.Connection. Because the field is
                ' already set, those commands are built on the new value and InitConnection is not
                ' called.
                Me._connection = value
                Dim i As Integer = 0
                ' Walks every slot by index. With the nineteen commands InitCommandCollection
                ' builds, this visits indexes 0 through 18.
                Do While (i < Me.CommandCollection.Length)
                    ' Skips empty slots. InitCommandCollection fills every index, so with the code
                    ' shown this test never skips a command.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Builds all nineteen commands on first access and returns the same array on every later
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' The commands are built once per instance. Parameter values left by one Fill call
                ' stay on that command until the next call for the same slot overwrites them.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Every Fill method checks this just before loading. Setting it to False lets results from
        ''' several queries build up in one table, for example calling FillByType for two type
        ''' values in turn. DataAdapter.Fill then adds rows, and it merges into an existing row only
        ''' when the table has a primary key that matches.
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
        
        ''' <summary>
        ''' Creates the adapter and registers one table mapping for its result set. Each entry maps
        ''' a query column to the column of the same name in UsageActs. Adding, removing or renaming
        ''' a column in the SELECT lists must be matched here and in the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' "Table" is the default name DataAdapter.Fill gives the first result set, and
            ' UsageActs is the typed table it maps to. Changing either side breaks the link
            ' between query results and these column mappings.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "UsageActs"
            ' ColumnMappings.Add takes the source column name first and the table column name
            ' second. The two names are identical for every entry in this list.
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
            tableMapping.ColumnMappings.Add("USE_Weather1", "USE_Weather1")
            tableMapping.ColumnMappings.Add("USE_DutyStat", "USE_DutyStat")
            tableMapping.ColumnMappings.Add("USE_WarrantByk9", "USE_WarrantByk9")
            tableMapping.ColumnMappings.Add("USE_GroundCond", "USE_GroundCond")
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
            tableMapping.ColumnMappings.Add("UseAct_ID", "UseAct_ID")
            ' Expr1 carries usageacts.USE_ID. Every SELECT gives it this alias so it does not
            ' collide with USEMain.USE_ID. Because of the outer join, it equals USE_ID when an
            ' activity row exists and is null when the USEMain record has none.
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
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
            ' Only this one mapping is registered, so the adapter is set up for a single result
            ' set per query.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        ''' <summary>
        ''' Builds the connection object without opening it. DataAdapter.Fill opens a closed
        ''' connection for the length of the call and closes it again afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' The connection string is read from the WELDEFENConnectionString application setting
            ' once per adapter instance, when a connection is first needed. Later changes to that
            ' setting do not affect a connection that already exists.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        ''' <summary>
        ''' All nineteen commands share the same SELECT list and the same LEFT OUTER JOIN from
        ''' USEMain to usageacts on USE_ID. They differ only in their WHERE clause and parameters.
        ''' OleDb binds "?" markers by position, not by parameter name. For each command, the order
        ''' of the Parameters.Add calls must therefore match the order of the markers in its text,
        ''' and the matching Fill method sets values by the same index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' In VB array creation the number given is the highest index, so (18) yields nineteen
            ' slots, 0 through 18.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(18) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            ' Each command reads the Connection property rather than the field. On first use this
            ' also creates the default connection, unless the setter supplied one earlier.
            Me._commandCollection(0).Connection = Me.Connection
            ' Slot 0, used by Fill, has no WHERE clause. Because of the LEFT OUTER JOIN, a USEMain
            ' record with three usageacts rows yields three result rows that repeat its USE_
            ' columns. A record with no activity yields one row whose UseAct_ columns and Expr1
            ' are null. Sums of USE_ columns taken over this table count such a record once per
            ' activity row.
            Me._commandCollection(0).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID"
            ' CommandType.Text makes the provider send CommandText as literal SQL. Every slot
            ' below uses the same setting.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Slot 1, for FillByUser, has one marker, which compares USEMain.USE_Handler with the
            ' given text. There is no date limit.
            Me._commandCollection(1).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Handler = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Handler parameters in this class are WChar with Size 35; type parameters use Size
            ' 40. OleDb treats Size as the maximum length sent for a string input, so a longer
            ' value is shortened before the comparison. SourceColumn and DataRowVersion matter
            ' only when a command performs updates, and here each command serves as a
            ' SelectCommand.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' Slot 2, for FillBySelMonth, puts the Year marker first and the Month marker second,
            ' matching the YearNum, MonthNum argument order. Year() and Month() are applied to
            ' USE_Date, so a record matches whatever its time of day within that month.
            Me._commandCollection(2).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (Year(USEMain.USE_Date) = ?) AND (Month(USEMain.USE_Date) = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Both markers are Decimal with no source column. Param1 and Param2 are only labels,
            ' because binding is by position.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(3).Connection = Me.Connection
            ' Slot 3, for FillByMonthHandler, has markers in the order Month, Handler, Year. This
            ' differs from slot 2, so its method takes MonthNum first and puts it at index 0. A
            ' year placed at index 0 would be compared with Month(USE_Date) and match nothing.
            Me._commandCollection(3).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (Month(USEMain.USE_Date) = ?) AND (USEMain.USE_Handler = ?) AND (Year(" & _
                "USEMain.USE_Date) = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' The parameter order here (Decimal, WChar 35, Decimal) must stay aligned with the
            ' Month, Handler, Year markers above.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(4).Connection = Me.Connection
            ' Slot 4, for FillByHandlerMonth, has exactly the same SQL text and parameter list as
            ' slot 3. The two public methods return the same rows for the same arguments, but
            ' editing one slot does not change the other.
            Me._commandCollection(4).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (Month(USEMain.USE_Date) = ?) AND (USEMain.USE_Handler = ?) AND (Year(" & _
                "USEMain.USE_Date) = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(5).Connection = Me.Connection
            ' Slot 5, for FillBySelYear, has one Decimal marker compared with Year(USE_Date). All
            ' twelve months of that year come back, for every handler and type.
            Me._commandCollection(5).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (Year(USEMain.USE_Date) = ?)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(6).Connection = Me.Connection
            ' Slot 6, for FillByHandlerYear, has the Handler marker first and the Year marker
            ' second, matching the method's argument order.
            Me._commandCollection(6).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Handler = ?) AND (Year(USEMain.USE_Date) = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(7).Connection = Me.Connection
            ' Slot 7, for FillByK9, has a single WChar 35 marker compared with USEMain.USE_K9.
            ' There is no date limit.
            Me._commandCollection(7).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_K9 = ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(8).Connection = Me.Connection
            ' Slot 8, for FillByType, has a single marker on USEMain.USE_Type. Type parameters in
            ' this class are WChar with Size 40, rather than the 35 used for handler and K9
            ' values.
            Me._commandCollection(8).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Type = ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(9).Connection = Me.Connection
            ' Slot 9, for FillByTypeHandler, compares Type and then Handler. Both are text and
            ' there is no date limit.
            Me._commandCollection(9).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Type = ?) AND (USEMain.USE_Handler = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(10).Connection = Me.Connection
            ' Slot 10, for FillByTypeMonthlyAll, has markers in the order Month, Year, Type. It
            ' has no handler condition, so records of every handler for that type and month come
            ' back.
            Me._commandCollection(10).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (Month(USEMain.USE_Date) = ?) AND (Year(USEMain.USE_Date) = ?) AND (US" & _
                "EMain.USE_Type = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 and 1 are the Decimal month and year, and index 2 is the text type.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(11).Connection = Me.Connection
            ' Slot 11, for FillByTypeMonthly, is the slot 10 filter plus a fourth Handler marker
            ' at the end. Its first three parameters line up with slot 10, and the handler sits at
            ' index 3.
            Me._commandCollection(11).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (Month(USEMain.USE_Date) = ?) AND (Year(USEMain.USE_Date) = ?) AND (US" & _
                "EMain.USE_Type = ?) AND (USEMain.USE_Handler = ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            ' The first three parameters are the same as in slot 10; index 3 is the handler.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(12).Connection = Me.Connection
            ' Slot 12, for FillByTypeYearAll, compares Type and then Year. It has no handler
            ' condition.
            Me._commandCollection(12).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Type = ?) AND (Year(USEMain.USE_Date) = ?)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(13).Connection = Me.Connection
            ' Slot 13, for FillByTypeYear, has markers in the order Type, Year, Handler. Unlike
            ' slot 11, the year sits between the two text markers, so index 1 is Decimal and
            ' indexes 0 and 2 are text.
            Me._commandCollection(13).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Type = ?) AND (Year(USEMain.USE_Date) = ?) AND (USEMain.U" & _
                "SE_Handler = ?)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            ' The parameters are text, Decimal, text, in the order of the Type, Year and Handler
            ' markers.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(14).Connection = Me.Connection
            ' Slot 14, for FillByK9Monthly, has markers in the order K9, Month, Year.
            Me._commandCollection(14).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_K9 = ?) AND (Month(USEMain.USE_Date) = ?) AND (Year(USEMa" & _
                "in.USE_Date) = ?)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            ' Index 0 is text, and indexes 1 and 2 are the Decimal month and year.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(15).Connection = Me.Connection
            ' Slot 15, for FillByK9Yearly, compares K9 and then Year.
            Me._commandCollection(15).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_K9 = ?) AND (Year(USEMain.USE_Date) = ?)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(16).Connection = Me.Connection
            ' Slot 16, for FillByDateHandler, compares the whole USE_Date value rather than going
            ' through Year() or Month(). The value sent includes its time of day. A parameter at
            ' midnight therefore matches only rows whose stored USE_Date is also at midnight on
            ' that day.
            Me._commandCollection(16).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Date = ?) AND (USEMain.USE_Handler = ?)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            ' This parameter is of OleDbType.Date, unlike the Decimal year and month markers,
            ' because it is compared with the stored column itself.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(17).Connection = Me.Connection
            ' Slot 17, for FillByDate, uses the same whole-value date comparison as slot 16,
            ' without the handler condition.
            Me._commandCollection(17).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE (USEMain.USE_Date = ?)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            ' This is the only parameter. Because it is Date-typed, the comparison is against the
            ' full stored date and time.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(18).Connection = Me.Connection
            ' Slot 18, for FillByWeightVal, tests usageacts columns rather than USEMain ones. A
            ' record with no activity rows has null UseAct_WgtLbs and UseAct_Value. Neither
            ' comparison is true for null, so such records are left out. From a record with
            ' several activity rows, only those with a positive weight or value remain. For
            ' example, WgtLbs 0 with Value 25 passes, while WgtLbs 0 with Value 0 does not.
            Me._commandCollection(18).CommandText = "SELECT USEMain.USE_ID, USEMain.USE_AgyNum, USEMain.USE_Date, USEMain.USE_LocAddress, USEMain.USE_Loc" & _
                "City, USEMain.USE_District, USEMain.USE_Type, USEMain.USE_DepartTime, USEMain.USE_ArriveTime, USEMai" & _
                "n.USE_ClearTime, USEMain.USE_TotTime, USEMain.USE_ReqOfficer, USEMain.USE_ReqAgy, USEMain.USE_ReqFor" & _
                ", USEMain.USE_Handler, USEMain.USE_K9, USEMain.USE_Count, USEMain.USE_BegMiles, USEMain.USE_EndMiles" & _
                ", USEMain.USE_TotMiles, USEMain.USE_Team, USEMain.USE_UOF, USEMain.USE_ReqMethod, USEMain.USE_Callou" & _
                "t, USEMain.USE_Warrant, USEMain.USE_WarrantNum, USEMain.USE_Weather1, USEMain.USE_DutyStat, USEMain." & _
                "USE_WarrantByk9, USEMain.USE_GroundCond, USEMain.USE_Weather2, USEMain.USE_Temp, USEMain.USE_Wind, U" & _
                "SEMain.USE_Arrests, USEMain.USE_NumArrests, USEMain.USE_CompTime, USEMain.USE_UnCompTime, USEMain.US" & _
                "E_Narrative, USEMain.USE_ActPresent, USEMain.USE_IsNew, USEMain.USE_Stamp, usageacts.UseAct_ID, usag" & _
                "eacts.USE_ID AS Expr1, usageacts.UseAct_Type, usageacts.UseAct_Notes, usageacts.UseAct_Date, usageac" & _
                "ts.UseAct_Count, usageacts.UseAct_Wgt, usageacts.UseAct_WgtUnit, usageacts.UseAct_WgtLbs, usageacts." & _
                "UseAct_Value, usageacts.UseAct_JailLoc, usageacts.UseAct_LocType, usageacts.UseAct_FindType, usageac" & _
                "ts.UseAct_PropertyNum, usageacts.UseAct_Amount, usageacts.UseAct_ProperRelease, usageacts.UseAct_Has" & _
                "Parent, usageacts.UseAct_IsNew, usageacts.UseAct_Stamp, usageacts.UseAct_SearchEval, usageacts.UseAc" & _
                "t_IndicateEval, usageacts.UseAct_DifficultyEval, usageacts.UseAct_TrackDistFt, usageacts.UseAct_Trac" & _
                "kScentItemUsed, usageacts.UseAct_TrackScentItem FROM USEMain LEFT OUTER JOIN usageacts ON USEMain.US" & _
                "E_ID = usageacts.USE_ID WHERE ((usageacts.UseAct_WgtLbs > 0) OR (usageacts.UseAct_Value > 0))"
            ' No parameters are added, which matches the SQL: it has no markers.
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads the unfiltered slot 0 query into the given table and returns the count
        ''' DataAdapter.Fill reports, which is the number of rows added or refreshed.
        ''' DataObjectMethodAttribute with True marks this as the default Fill method for
        ''' data-binding tools.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTngReport.UsageActsDataTable) As Integer
            ' The SelectCommand must be assigned before Fill, because the shared adapter still
            ' holds whichever command the previous call used.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing comes immediately before loading. With ClearBeforeFill True, an exception
            ' from the query leaves the table already emptied rather than holding its old rows.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' A Nothing dataTable fails at the Clear call above when ClearBeforeFill is True, and
            ' otherwise fails inside DataAdapter.Fill.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the records of one handler through slot 1. A Nothing handler is sent as DBNull.
        ''' Because USE_Handler = Null is never true in SQL, that call returns no rows, not all
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUser(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Handler As String) As Integer
            ' The slot must be chosen first, because the parameter assignments below go through
            ' Adapter.SelectCommand and so reach whichever command it now refers to.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' This Nothing-to-DBNull pattern repeats for every string argument in the methods
            ' below. An empty string, by contrast, is sent as it is and matches records whose
            ' stored value is an empty string.
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads one calendar month through slot 2, with YearNum at index 0 and MonthNum at index 1
        ''' to follow the marker order. MonthNum 0 or 13 matches nothing, since Month() yields 1 to
        ''' 12. A fractional value such as 3.5 is compared as given and likewise matches nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySelMonth(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal YearNum As Decimal, ByVal MonthNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(YearNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 3. The argument order (month, handler, year) mirrors the markers: index 0 gets
        ''' MonthNum, index 1 the handler (DBNull for Nothing) and index 2 YearNum. For example,
        ''' MonthNum 6 with handler text H returns each USEMain record of H dated in June of
        ''' YearNum, one row per attached activity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMonthHandler(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal MonthNum As Decimal, ByVal USE_Handler As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MonthNum,Decimal)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USE_Handler,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Takes the same arguments in the same order as FillByMonthHandler and puts them into slot
        ''' 4. That slot's SQL and parameters match slot 3, so both methods return the same rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByHandlerMonth(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal MonthNum As Decimal, ByVal USE_Handler As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MonthNum,Decimal)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USE_Handler,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 5, with YearNum at index 0 as its only value. Every month of that year comes
        ''' back, for all handlers and types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySelYear(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 6, with the handler at index 0 and YearNum at index 1. A Nothing handler
        ''' becomes DBNull, and the call then returns no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByHandlerYear(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Handler As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Handler,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 7 and returns all dates for one USE_K9 value. Nothing becomes DBNull and
        ''' matches no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByK9(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_K9 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (USE_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_K9,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 8 and returns all dates for one USE_Type value, with the same handling of
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByType(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Type As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 9. The two text arguments are checked for Nothing separately. If either is
        ''' Nothing, its condition cannot be true, so the result is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeHandler(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Type As String, ByVal USE_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type,String)
            End If
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USE_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 10, with MonthNum at index 0, YearNum at index 1 and the type at index 2.
        ''' Because the markers are positional, swapping the month and year values compares each
        ''' with the wrong function and returns nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeMonthlyAll(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal MonthNum As Decimal, ByVal YearNum As Decimal, ByVal USE_Type As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(USE_Type,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 11. The first three assignments are the same as in FillByTypeMonthlyAll, and
        ''' the handler goes to index 3. The argument order matches the marker order exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeMonthly(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal MonthNum As Decimal, ByVal YearNum As Decimal, ByVal USE_Type As String, ByVal USE_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(USE_Type,String)
            End If
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(USE_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 12, with the type at index 0 and YearNum at index 1. It covers all handlers
        ''' for that type and year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeYearAll(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Type As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 13, with the type, YearNum and handler at indexes 0, 1 and 2. The Decimal sits
        ''' between the two strings in both the signature and the SQL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeYear(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Type As String, ByVal YearNum As Decimal, ByVal USE_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (USE_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Type,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(USE_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 14, with the K9 value, MonthNum and YearNum at indexes 0 to 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByK9Monthly(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_K9 As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (USE_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_K9,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 15, with the K9 value at index 0 and YearNum at index 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByK9Yearly(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_K9 As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (USE_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_K9,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 16: an exact USE_Date match plus the handler. Date is a value type, so the
        ''' date argument is never DBNull. Only the handler can turn into DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateHandler(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Date As Date, ByVal USE_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            ' The value is passed on with whatever time part it carries. For example, a value at
            ' 14:00 on some day will not match a row stored at midnight on that same day.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Date,Date)
            If (USE_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(USE_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 17: the same exact date comparison as FillByDateHandler, without the handler
        ''' condition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As DsTngReport.UsageActsDataTable, ByVal USE_Date As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_Date,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses slot 18 and takes only the target table. Each resulting row is an activity with a
        ''' positive weight or value, carrying its parent USEMain columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByWeightVal(ByVal dataTable As DsTngReport.UsageActsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
