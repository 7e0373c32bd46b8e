Namespace DsTngReportTableAdapters
    
    '''<summary>
    '''Fills DataTable1, the training report: training joined with its trainingacts and the agency name (WELDEFEN.mdb).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class DataTable1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on the first use of Adapter with only a table mapping. No insert, update or delete
        ''' commands are ever assigned, so this adapter only reads, and each Fill method swaps in
        ''' its own SelectCommand before filling.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Points at the database named by WELDEFENConnectionString unless Connection is assigned.
        ''' Every command in the collection, and the extra command FillByTngID builds, takes this
        ''' object at creation time.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Seventeen prepared queries, indexes 0 to 16, each used by one Fill method. Parameter
        ''' values stay on these command objects between calls, but every Fill method overwrites all
        ''' of its command's values before it runs the query, so no earlier filter leaks into a
        ''' later fill.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Read by every Fill method, including FillByTngID, to decide whether the target table is
        ''' emptied before new rows arrive.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' New adapters replace the table's rows on each fill by default. A report assembled
            ' from several fills, for example two handlers in a row, must set ClearBeforeFill to
            ' False between them or only the last fill's rows remain.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first use. InitAdapter here only adds the table mapping and reads
        ''' no connection; the connection is attached through the select commands in
        ''' InitCommandCollection instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so other code in the assembly can point the report queries at another database.
        ''' The getter creates a connection from settings only when nothing has been assigned yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before the loop, so that if CommandCollection has not been built yet,
                ' InitCommandCollection reads this new connection rather than creating one from
                ' settings.
                Me._connection = value
                Dim i As Integer = 0
                ' Only the prepared select commands need repointing because the adapter holds no
                ' write commands. A command built elsewhere, such as the one FillByTngID creates
                ' on each call, reads Connection when it is created, so it also sees the latest
                ' assignment.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Built on first use. The Fill methods address it by fixed index, so the index of each
        ''' query must keep matching the method that uses it, and a query inserted in the middle
        ''' would shift every later method onto the wrong text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When False, fetched rows are added to what the table already holds. Unless the table
        ''' defines a primary key that fetched rows can match, a second fill with the same filter
        ''' adds copies of rows already present.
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
        ''' Registers how the query's result set maps onto DataTable1. Every column keeps its name,
        ''' so a column added to the SELECT lists in InitCommandCollection also needs a mapping here
        ''' and a matching column in DataTable1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' "Table" is the name a data adapter gives the first result set it reads, so this one
            ' mapping serves every Fill method below, whichever query it runs.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DataTable1"
            tableMapping.ColumnMappings.Add("TNG_ID", "TNG_ID")
            tableMapping.ColumnMappings.Add("TNG_Date", "TNG_Date")
            tableMapping.ColumnMappings.Add("TNG_Start", "TNG_Start")
            tableMapping.ColumnMappings.Add("TNG_Finish", "TNG_Finish")
            tableMapping.ColumnMappings.Add("TNG_TotalTime", "TNG_TotalTime")
            tableMapping.ColumnMappings.Add("TNG_Handler", "TNG_Handler")
            tableMapping.ColumnMappings.Add("TNG_K9", "TNG_K9")
            tableMapping.ColumnMappings.Add("TNG_Location", "TNG_Location")
            tableMapping.ColumnMappings.Add("TNG_City", "TNG_City")
            tableMapping.ColumnMappings.Add("TNG_District", "TNG_District")
            tableMapping.ColumnMappings.Add("TNG_Summary", "TNG_Summary")
            tableMapping.ColumnMappings.Add("TNG_HandlerComments", "TNG_HandlerComments")
            tableMapping.ColumnMappings.Add("TNG_Count", "TNG_Count")
            tableMapping.ColumnMappings.Add("TNG_TeamType", "TNG_TeamType")
            tableMapping.ColumnMappings.Add("TNG_StartMiles", "TNG_StartMiles")
            tableMapping.ColumnMappings.Add("TNG_EndMiles", "TNG_EndMiles")
            tableMapping.ColumnMappings.Add("TNG_TotalMiles", "TNG_TotalMiles")
            tableMapping.ColumnMappings.Add("TNG_GroundCond", "TNG_GroundCond")
            tableMapping.ColumnMappings.Add("TNG_Weather1", "TNG_Weather1")
            tableMapping.ColumnMappings.Add("TNG_Weather2", "TNG_Weather2")
            tableMapping.ColumnMappings.Add("TNG_Temp", "TNG_Temp")
            tableMapping.ColumnMappings.Add("TNG_WindDir", "TNG_WindDir")
            tableMapping.ColumnMappings.Add("TNG_DutyStat", "TNG_DutyStat")
            tableMapping.ColumnMappings.Add("TNG_HandlerTraining", "TNG_HandlerTraining")
            tableMapping.ColumnMappings.Add("TNG_Type", "TNG_Type")
            tableMapping.ColumnMappings.Add("TNG_TeamID", "TNG_TeamID")
            tableMapping.ColumnMappings.Add("TNG_CompTime", "TNG_CompTime")
            tableMapping.ColumnMappings.Add("TNG_NonComp", "TNG_NonComp")
            tableMapping.ColumnMappings.Add("TNG_ClassName", "TNG_ClassName")
            tableMapping.ColumnMappings.Add("TNG_Classinfo", "TNG_Classinfo")
            tableMapping.ColumnMappings.Add("TNG_ClassToResume", "TNG_ClassToResume")
            tableMapping.ColumnMappings.Add("TNG_AgyNumber", "TNG_AgyNumber")
            tableMapping.ColumnMappings.Add("TNG_ActPresent", "TNG_ActPresent")
            ' The TngAct columns come from the outer-joined trainingacts table. On the report row
            ' of a training with no recorded acts, all of these columns are null.
            tableMapping.ColumnMappings.Add("TngAct_ID", "TngAct_ID")
            ' Expr1 is trainingacts.TNG_ID, aliased in the SELECT because training.TNG_ID already
            ' uses the TNG_ID name. It equals TNG_ID on rows that carry an act and is null when
            ' the training has none, so it tells the two kinds of row apart.
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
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
            ' AGY_AgencyName comes from AgencyInfo, which appears in the FROM clause without any
            ' join condition, so each training row is paired with every AgencyInfo row.
            tableMapping.ColumnMappings.Add("AGY_AgencyName", "AGY_AgencyName")
            tableMapping.ColumnMappings.Add("TngAct_SearchEval", "TngAct_SearchEval")
            tableMapping.ColumnMappings.Add("TngAct_IndicateEval", "TngAct_IndicateEval")
            tableMapping.ColumnMappings.Add("TngAct_DifficultyEval", "TngAct_DifficultyEval")
            tableMapping.ColumnMappings.Add("TngAct_TrackDistFt", "TngAct_TrackDistFt")
            tableMapping.ColumnMappings.Add("TngAct_TrackScentItemUsed", "TngAct_TrackScentItemUsed")
            tableMapping.ColumnMappings.Add("TngAct_TrackScentItem", "TngAct_TrackScentItem")
            tableMapping.ColumnMappings.Add("TngAct_DistractionExpl", "TngAct_DistractionExpl")
            ' Registers the mapping with the adapter. The mapping object built above is used by
            ' fills only after this call.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        ''' <summary>
        ''' The connection string is read once, when the connection is first needed. Later changes
        ''' to the setting do not reach an adapter that already has a connection, and nothing here
        ''' opens it; the adapter opens it during each fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        ''' <summary>
        ''' All seventeen queries share one SELECT list and FROM clause and differ only in their
        ''' WHERE clause. OLE DB fills each ? by position, so each parameter list below must follow
        ''' the order of the ? marks in its text. The matching Fill method must write Parameters(i)
        ''' in that same order; the parameter names play no part in binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' The bound 16 is the highest index, so the array has 17 slots, one for each query
            ' built below.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(16) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0 has no WHERE clause and returns every training. AgencyInfo is listed beside
            ' the join without a condition, so every training/act row is repeated once per
            ' AgencyInfo row, while the LEFT OUTER JOIN keeps trainings with no acts. Example: two
            ' trainings, one with three acts and one with none, plus one AgencyInfo row, give 3 +
            ' 1 = 4 rows; with two AgencyInfo rows they give 8.
            Me._commandCollection(0).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID)"
            ' FillByTngID in the partial class appends a WHERE clause on training.TNG_ID to this
            ' text. The text must therefore keep ending with the FROM clause for that appended
            ' filter to form valid SQL, and no ORDER BY or WHERE may be added here.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1 keeps the rows whose TNG_Handler equals the given text exactly.
            ' FillByHandler uses it, and every other column and join is as in index 0.
            Me._commandCollection(1).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Handler = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' The only parameter, declared as WChar with size 50. FillByHandler writes it to
            ' Parameters(0), sending a database null when the handler is Nothing.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2 filters on the calendar month and year of TNG_Date through the Month and
            ' Year functions, so the time of day in the stored value plays no role.
            ' FillByMonthYear uses it.
            Me._commandCollection(2).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (Month(training.TNG_Date) = ?) AND" & _
                " (Year(training.TNG_Date) = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' The first ? is the month and the second is the year, matching Parameters(0) and
            ' Parameters(1) in FillByMonthYear. Month yields 1 to 12, so a month of 0 or 13, or a
            ' fractional value such as 3.5, matches no row.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(3).Connection = Me.Connection
            ' Index 3 combines index 1 and index 2: handler, then month, then year.
            ' FillByHandlerMonthYear uses it, and all three conditions must hold for a row to be
            ' kept.
            Me._commandCollection(3).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Handler = ?) AND (Mo" & _
                "nth(training.TNG_Date) = ?) AND (Year(training.TNG_Date) = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' The handler parameter comes first here, so the month and year parameters named
            ' Param2 and Param3 follow the ? order rather than the names used in index 2.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(4).Connection = Me.Connection
            ' Index 4 keeps every training whose TNG_Date falls in the given year, in any month.
            ' FillByYear uses it.
            Me._commandCollection(4).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (Year(training.TNG_Date) = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' The only ? is the year, sent as Decimal. FillByYear writes it to Parameters(0).
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(5).Connection = Me.Connection
            ' Index 5 narrows index 4 to one handler. The handler ? comes before the year ?, and
            ' FillByHandlerYear follows that order.
            Me._commandCollection(5).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Handler = ?) AND (Ye" & _
                "ar(training.TNG_Date) = ?)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            ' Parameters(1) is the year. FillByHandlerYear writes the handler, or a null, to
            ' Parameters(0) first.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(6).Connection = Me.Connection
            ' Index 6 keeps the rows whose TNG_K9 equals the given text. FillByK9 uses it.
            Me._commandCollection(6).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_K9 = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            ' Declared with size 35, unlike the size 50 declared for the handler and type
            ' parameters.
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(7).Connection = Me.Connection
            ' Index 7 keeps the rows whose TNG_Type equals the given text. FillByType uses it.
            Me._commandCollection(7).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Type = ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            ' Single string parameter. FillByType sends a null when the type is Nothing, and a
            ' null comparison selects no rows.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(8).Connection = Me.Connection
            ' Index 8 requires both the type and the handler to match. The type is the first ? and
            ' the handler the second.
            Me._commandCollection(8).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Type = ?) AND (train" & _
                "ing.TNG_Handler = ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            ' Slot 0, the type, is written first by FillByTypeHandler.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 1, the handler. Swapping the two Add calls would compare the type text against
            ' TNG_Handler.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(9).Connection = Me.Connection
            ' Index 9 combines the type with the month and year of TNG_Date. The ? order is type,
            ' month, year, and FillByTypeMonthYear uses it.
            Me._commandCollection(9).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Type = ?) AND (Month" & _
                "(training.TNG_Date) = ?) AND (Year(training.TNG_Date) = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            ' The type fills slot 0, ahead of the two numeric slots.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Month, then year in the next slot; a whole number from 1 to 12 is needed for any row
            ' to match.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(10).Connection = Me.Connection
            ' Index 10 adds a handler condition after the year. Its four ? marks run type, month,
            ' year, handler, which FillByTypeMonthHandler follows with Parameters(0) to
            ' Parameters(3).
            Me._commandCollection(10).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Type = ?) AND (Month" & _
                "(training.TNG_Date) = ?) AND (Year(training.TNG_Date) = ?) AND (training.TNG_Handler = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            ' Slot 0 is the type; the two Decimal slots for month and year follow it.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The handler is the fourth parameter here, not the first as in index 3, so code that
            ' fills this command cannot reuse the handler-first ordering.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(11).Connection = Me.Connection
            ' Index 11 combines type and year, in any month. FillByTypeYear uses it.
            Me._commandCollection(11).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Type = ?) AND (Year(" & _
                "training.TNG_Date) = ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            ' Slot 0, the type.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 1, the year as Decimal.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(12).Connection = Me.Connection
            ' Index 12 matches type, year and handler, in that ? order. FillByTypeYearHandler uses
            ' it.
            Me._commandCollection(12).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Type = ?) AND (Year(" & _
                "training.TNG_Date) = ?) AND (training.TNG_Handler = ?)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            ' Slot 0, the type.
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 1, the year; there is no month slot in this query.
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Third parameter, so FillByTypeYearHandler writes the handler to Parameters(2).
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(13).Connection = Me.Connection
            ' Index 13 matches K9, month and year, in that ? order. FillByK9MonthYear uses it.
            Me._commandCollection(13).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_K9 = ?) AND (Month(t" & _
                "raining.TNG_Date) = ?) AND (Year(training.TNG_Date) = ?)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            ' Slot 0 for the K9 text, with the same size 35 declared in index 6.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 2 is the year, after the month in slot 1.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(14).Connection = Me.Connection
            ' Index 14 matches K9 and year. FillByK9Year uses it.
            Me._commandCollection(14).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_K9 = ?) AND (Year(tr" & _
                "aining.TNG_Date) = ?)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            ' Slot 0 for the K9 text; the year follows in slot 1.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(15).Connection = Me.Connection
            ' Index 15 compares TNG_Date with one date value for equality, unlike the Month and
            ' Year filters. A stored value must equal the passed value including any time of day,
            ' so a stored value with a time part is not matched by a parameter at midnight.
            Me._commandCollection(15).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Date = ?)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            ' The parameter is typed as a date, so the value reaches the database as a date rather
            ' than as text, and no date text format comes into play.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(16).Connection = Me.Connection
            ' Index 16 adds a handler match to index 15. The date is the first ? and the handler
            ' the second, and FillByDateHandler uses it.
            Me._commandCollection(16).CommandText = "SELECT training.TNG_ID, training.TNG_Date, training.TNG_Start, training.TNG_Finish, training.TNG_Tot" & _
                "alTime, training.TNG_Handler, training.TNG_K9, training.TNG_Location, training.TNG_City, training.TN" & _
                "G_District, training.TNG_Summary, training.TNG_HandlerComments, training.TNG_Count, training.TNG_Tea" & _
                "mType, training.TNG_StartMiles, training.TNG_EndMiles, training.TNG_TotalMiles, training.TNG_GroundC" & _
                "ond, training.TNG_Weather1, training.TNG_Weather2, training.TNG_Temp, training.TNG_WindDir, training" & _
                ".TNG_DutyStat, training.TNG_HandlerTraining, training.TNG_Type, training.TNG_TeamID, training.TNG_Co" & _
                "mpTime, training.TNG_NonComp, training.TNG_ClassName, training.TNG_Classinfo, training.TNG_ClassToRe" & _
                "sume, training.TNG_AgyNumber, training.TNG_ActPresent, trainingacts.TngAct_ID, trainingacts.TNG_ID A" & _
                "S Expr1, trainingacts.TngAct_Type, trainingacts.TngAct_Amount, trainingacts.TngAct_Unit, trainingact" & _
                "s.TngAct_Date, trainingacts.TngAct_Wgt, trainingacts.TngAct_WgtUnit, trainingacts.TngAct_WgtLbs, tra" & _
                "iningacts.TngAct_BakeTime, trainingacts.TngAct_Located, trainingacts.TngAct_Released, trainingacts.T" & _
                "ngAct_EngProperly, trainingacts.TngAct_HideLoc, trainingacts.TngAct_NarcLoc, trainingacts.TngAct_Per" & _
                "formance, trainingacts.TngAct_Hgt, trainingacts.TngAct_Depth, trainingacts.TngAct_Note, AgencyInfo.A" & _
                "GY_AgencyName, trainingacts.TngAct_SearchEval, trainingacts.TngAct_IndicateEval, trainingacts.TngAct" & _
                "_DifficultyEval, trainingacts.TngAct_TrackDistFt, trainingacts.TngAct_TrackScentItemUsed, trainingac" & _
                "ts.TngAct_TrackScentItem, trainingacts.TngAct_DistractionExpl FROM AgencyInfo, (training LEFT OUTER " & _
                "JOIN trainingacts ON training.TNG_ID = trainingacts.TNG_ID) WHERE (training.TNG_Date = ?) AND (train" & _
                "ing.TNG_Handler = ?)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            ' Slot 1, the handler, after the date in slot 0.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Fills the table with the unfiltered report and returns the number of rows the adapter
        ''' added or refreshed. It is marked as the default fill method for data-bound designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByAll(ByVal dataTable As DsTngReport.DataTable1DataTable) As Integer
            ' Every Fill method installs its own command first. The adapter holds one
            ' SelectCommand shared by all of them, and whatever the previous call left there would
            ' otherwise run.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing happens only after the command is chosen, just before the query runs. A
            ' fill that then fails leaves the table already emptied.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection if it is closed and closes it afterwards. The returned
            ' count includes the repeated rows produced by the join, so it counts act and agency
            ' rows, not trainings.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns the report rows of one handler, using query index 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByHandler(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' A Nothing handler is sent as a database null. Null equals no value under SQL's null
            ' rules, so the result is empty, not the whole report.
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The count is 0 when no training has this handler. The table is then left empty if
            ' ClearBeforeFill is True.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Month and year are plain Decimal values with no range check here. For example, MonthNum
        ''' 12 with a given YearNum returns the December trainings of that year, while MonthNum 0
        ''' returns none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMonthYear(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' Writes Parameters(0) and (1) in the ? order of index 2, month before year.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Handler, month and year must all match for a row to be kept; it uses index 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByHandlerMonthYear(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Handler As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Same null handling as FillByHandler: no handler means no rows.
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Handler,String)
            End If
            ' Month and year go to slots 1 and 2 because the handler holds slot 0 in index 3.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns every training in the given year, with its acts, using index 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByYear(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' The year is the only value this query needs, so no null branch is required.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Combines handler and year through index 5; a Nothing handler again gives no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByHandlerYear(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Handler As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Handler,String)
            End If
            ' The year fills slot 1, after the handler.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Filters by TNG_K9 through index 6. Nothing is sent as null and matches nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByK9(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_K9 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (TNG_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_K9,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Filters by TNG_Type through index 7, with the same null handling for Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByType(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Type As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Both strings are checked separately, so either one being Nothing empties the result.
        ''' Type "X" with handler Nothing selects no rows even if trainings of type "X" exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeHandler(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Type As String, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type,String)
            End If
            ' The handler goes to slot 1, the second ? in index 8.
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TNG_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Type plus month and year through index 9. A Nothing type empties the result whatever the
        ''' month and year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeMonthYear(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Type As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type,String)
            End If
            ' Month then year, in slots 1 and 2 after the type.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Despite the name, this method also filters by year. Its four arguments follow the ?
        ''' order of index 10: type, month, year, handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeMonthHandler(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Type As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type,String)
            End If
            ' The numeric month and year occupy the middle two slots.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            ' The handler fills slot 3, the last ?, after the numeric month and year.
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(TNG_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Type plus year, in any month, through index 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeYear(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Type As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type,String)
            End If
            ' The year fills slot 1.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Type, year and handler through index 12, with the argument order matching its ? order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeYearHandler(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Type As String, ByVal YearNum As Decimal, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            ' Slot 2 is the last ? of index 12.
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(TNG_Handler,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' K9, month and year through index 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByK9MonthYear(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_K9 As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (TNG_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_K9,String)
            End If
            ' Month and year follow the K9 text in slots 1 and 2.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' K9 plus year through index 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByK9Year(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_K9 As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (TNG_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_K9,String)
            End If
            ' The year fills slot 1, after the K9 text.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Exact-date report through index 15. Date is a value type, so there is no null branch;
        ''' Nothing passed from Visual Basic arrives as the default Date value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Date As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            ' Compared for equality with TNG_Date, including the time of day, as set up for index
            ' 15.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Date,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Date and handler must both match; it uses index 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateHandler(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_Date As Date, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            ' The date fills the first ?, the handler the second.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Date,Date)
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TNG_Handler,String)
            End If
            ' Runs after both slots are set, so a cleared table is refilled only with rows for
            ' this date and handler.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows loaded for that date and handler. Each act and each
            ' AgencyInfo pairing is counted as its own row.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
