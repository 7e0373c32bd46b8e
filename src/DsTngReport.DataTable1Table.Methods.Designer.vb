Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_IndicateEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_IndicateEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_DifficultyEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_DifficultyEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackDistFtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackDistFt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackScentItemUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackScentItemUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackScentItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackScentItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_DistractionExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_DistractionExpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTable1Row
            Get
                Return CType(Me.Rows(index),DataTable1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDataTable1Row( _
                    ByVal TNG_ID As String,  _
                    ByVal TNG_Date As Date,  _
                    ByVal TNG_Start As Date,  _
                    ByVal TNG_Finish As Date,  _
                    ByVal TNG_TotalTime As Decimal,  _
                    ByVal TNG_Handler As String,  _
                    ByVal TNG_K9 As String,  _
                    ByVal TNG_Location As String,  _
                    ByVal TNG_City As String,  _
                    ByVal TNG_District As String,  _
                    ByVal TNG_Summary As String,  _
                    ByVal TNG_HandlerComments As String,  _
                    ByVal TNG_Count As Integer,  _
                    ByVal TNG_TeamType As String,  _
                    ByVal TNG_StartMiles As Integer,  _
                    ByVal TNG_EndMiles As Integer,  _
                    ByVal TNG_TotalMiles As Integer,  _
                    ByVal TNG_GroundCond As String,  _
                    ByVal TNG_Weather1 As String,  _
                    ByVal TNG_Weather2 As String,  _
                    ByVal TNG_Temp As Integer,  _
                    ByVal TNG_WindDir As String,  _
                    ByVal TNG_DutyStat As Integer,  _
                    ByVal TNG_HandlerTraining As Boolean,  _
                    ByVal TNG_Type As String,  _
                    ByVal TNG_TeamID As String,  _
                    ByVal TNG_CompTime As Decimal,  _
                    ByVal TNG_NonComp As Decimal,  _
                    ByVal TNG_ClassName As String,  _
                    ByVal TNG_Classinfo As String,  _
                    ByVal TNG_ClassToResume As Boolean,  _
                    ByVal TNG_AgyNumber As String,  _
                    ByVal TNG_ActPresent As Boolean,  _
                    ByVal TngAct_ID As String,  _
                    ByVal Expr1 As String,  _
                    ByVal TngAct_Type As String,  _
                    ByVal TngAct_Amount As Integer,  _
                    ByVal TngAct_Unit As String,  _
                    ByVal TngAct_Date As Date,  _
                    ByVal TngAct_Wgt As Decimal,  _
                    ByVal TngAct_WgtUnit As String,  _
                    ByVal TngAct_WgtLbs As Decimal,  _
                    ByVal TngAct_BakeTime As String,  _
                    ByVal TngAct_Located As Boolean,  _
                    ByVal TngAct_Released As Boolean,  _
                    ByVal TngAct_EngProperly As String,  _
                    ByVal TngAct_HideLoc As String,  _
                    ByVal TngAct_NarcLoc As String,  _
                    ByVal TngAct_Performance As String,  _
                    ByVal TngAct_Hgt As String,  _
                    ByVal TngAct_Depth As String,  _
                    ByVal TngAct_Note As String,  _
                    ByVal AGY_AgencyName As String,  _
                    ByVal TngAct_SearchEval As Integer,  _
                    ByVal TngAct_IndicateEval As Integer,  _
                    ByVal TngAct_DifficultyEval As Integer,  _
                    ByVal TngAct_TrackDistFt As Integer,  _
                    ByVal TngAct_TrackScentItemUsed As Boolean,  _
                    ByVal TngAct_TrackScentItem As String,  _
                    ByVal TngAct_DistractionExpl As String) As DataTable1Row
            Dim rowDataTable1Row As DataTable1Row = CType(Me.NewRow,DataTable1Row)
            Dim columnValuesArray() As Object = New Object() {TNG_ID, TNG_Date, TNG_Start, TNG_Finish, TNG_TotalTime, TNG_Handler, TNG_K9, TNG_Location, TNG_City, TNG_District, TNG_Summary, TNG_HandlerComments, TNG_Count, TNG_TeamType, TNG_StartMiles, TNG_EndMiles, TNG_TotalMiles, TNG_GroundCond, TNG_Weather1, TNG_Weather2, TNG_Temp, TNG_WindDir, TNG_DutyStat, TNG_HandlerTraining, TNG_Type, TNG_TeamID, TNG_CompTime, TNG_NonComp, TNG_ClassName, TNG_Classinfo, TNG_ClassToResume, TNG_AgyNumber, TNG_ActPresent, TngAct_ID, Expr1, TngAct_Type, TngAct_Amount, TngAct_Unit, TngAct_Date, TngAct_Wgt, TngAct_WgtUnit, TngAct_WgtLbs, TngAct_BakeTime, TngAct_Located, TngAct_Released, TngAct_EngProperly, TngAct_HideLoc, TngAct_NarcLoc, TngAct_Performance, TngAct_Hgt, TngAct_Depth, TngAct_Note, AGY_AgencyName, TngAct_SearchEval, TngAct_IndicateEval, TngAct_DifficultyEval, TngAct_TrackDistFt, TngAct_TrackScentItemUsed, TngAct_TrackScentItem, TngAct_DistractionExpl}
            rowDataTable1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTable1Row)
            Return rowDataTable1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTNG_ID = Me.Columns("TNG_ID")
            Me.columnTNG_Date = Me.Columns("TNG_Date")
            Me.columnTNG_Start = Me.Columns("TNG_Start")
            Me.columnTNG_Finish = Me.Columns("TNG_Finish")
            Me.columnTNG_TotalTime = Me.Columns("TNG_TotalTime")
            Me.columnTNG_Handler = Me.Columns("TNG_Handler")
            Me.columnTNG_K9 = Me.Columns("TNG_K9")
            Me.columnTNG_Location = Me.Columns("TNG_Location")
            Me.columnTNG_City = Me.Columns("TNG_City")
            Me.columnTNG_District = Me.Columns("TNG_District")
            Me.columnTNG_Summary = Me.Columns("TNG_Summary")
            Me.columnTNG_HandlerComments = Me.Columns("TNG_HandlerComments")
            Me.columnTNG_Count = Me.Columns("TNG_Count")
            Me.columnTNG_TeamType = Me.Columns("TNG_TeamType")
            Me.columnTNG_StartMiles = Me.Columns("TNG_StartMiles")
            Me.columnTNG_EndMiles = Me.Columns("TNG_EndMiles")
            Me.columnTNG_TotalMiles = Me.Columns("TNG_TotalMiles")
            Me.columnTNG_GroundCond = Me.Columns("TNG_GroundCond")
            Me.columnTNG_Weather1 = Me.Columns("TNG_Weather1")
            Me.columnTNG_Weather2 = Me.Columns("TNG_Weather2")
            Me.columnTNG_Temp = Me.Columns("TNG_Temp")
            Me.columnTNG_WindDir = Me.Columns("TNG_WindDir")
            Me.columnTNG_DutyStat = Me.Columns("TNG_DutyStat")
            Me.columnTNG_HandlerTraining = Me.Columns("TNG_HandlerTraining")
            Me.columnTNG_Type = Me.Columns("TNG_Type")
            Me.columnTNG_TeamID = Me.Columns("TNG_TeamID")
            Me.columnTNG_CompTime = Me.Columns("TNG_CompTime")
            Me.columnTNG_NonComp = Me.Columns("TNG_NonComp")
            Me.columnTNG_ClassName = Me.Columns("TNG_ClassName")
            Me.columnTNG_Classinfo = Me.Columns("TNG_Classinfo")
            Me.columnTNG_ClassToResume = Me.Columns("TNG_ClassToResume")
            Me.columnTNG_AgyNumber = Me.Columns("TNG_AgyNumber")
            Me.columnTNG_ActPresent = Me.Columns("TNG_ActPresent")
            Me.columnTngAct_ID = Me.Columns("TngAct_ID")
            Me.columnExpr1 = Me.Columns("Expr1")
            Me.columnTngAct_Type = Me.Columns("TngAct_Type")
            Me.columnTngAct_Amount = Me.Columns("TngAct_Amount")
            Me.columnTngAct_Unit = Me.Columns("TngAct_Unit")
            Me.columnTngAct_Date = Me.Columns("TngAct_Date")
            Me.columnTngAct_Wgt = Me.Columns("TngAct_Wgt")
            Me.columnTngAct_WgtUnit = Me.Columns("TngAct_WgtUnit")
            Me.columnTngAct_WgtLbs = Me.Columns("TngAct_WgtLbs")
            Me.columnTngAct_BakeTime = Me.Columns("TngAct_BakeTime")
            Me.columnTngAct_Located = Me.Columns("TngAct_Located")
            Me.columnTngAct_Released = Me.Columns("TngAct_Released")
            Me.columnTngAct_EngProperly = Me.Columns("TngAct_EngProperly")
            Me.columnTngAct_HideLoc = Me.Columns("TngAct_HideLoc")
            Me.columnTngAct_NarcLoc = Me.Columns("TngAct_NarcLoc")
            Me.columnTngAct_Performance = Me.Columns("TngAct_Performance")
            Me.columnTngAct_Hgt = Me.Columns("TngAct_Hgt")
            Me.columnTngAct_Depth = Me.Columns("TngAct_Depth")
            Me.columnTngAct_Note = Me.Columns("TngAct_Note")
            Me.columnAGY_AgencyName = Me.Columns("AGY_AgencyName")
            Me.columnTngAct_SearchEval = Me.Columns("TngAct_SearchEval")
            Me.columnTngAct_IndicateEval = Me.Columns("TngAct_IndicateEval")
            Me.columnTngAct_DifficultyEval = Me.Columns("TngAct_DifficultyEval")
            Me.columnTngAct_TrackDistFt = Me.Columns("TngAct_TrackDistFt")
            Me.columnTngAct_TrackScentItemUsed = Me.Columns("TngAct_TrackScentItemUsed")
            Me.columnTngAct_TrackScentItem = Me.Columns("TngAct_TrackScentItem")
            Me.columnTngAct_DistractionExpl = Me.Columns("TngAct_DistractionExpl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTNG_ID = New Global.System.Data.DataColumn("TNG_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_ID)
            Me.columnTNG_Date = New Global.System.Data.DataColumn("TNG_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Date)
            Me.columnTNG_Start = New Global.System.Data.DataColumn("TNG_Start", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Start)
            Me.columnTNG_Finish = New Global.System.Data.DataColumn("TNG_Finish", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Finish)
            Me.columnTNG_TotalTime = New Global.System.Data.DataColumn("TNG_TotalTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_TotalTime)
            Me.columnTNG_Handler = New Global.System.Data.DataColumn("TNG_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Handler)
            Me.columnTNG_K9 = New Global.System.Data.DataColumn("TNG_K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_K9)
            Me.columnTNG_Location = New Global.System.Data.DataColumn("TNG_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Location)
            Me.columnTNG_City = New Global.System.Data.DataColumn("TNG_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_City)
            Me.columnTNG_District = New Global.System.Data.DataColumn("TNG_District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_District)
            Me.columnTNG_Summary = New Global.System.Data.DataColumn("TNG_Summary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Summary)
            Me.columnTNG_HandlerComments = New Global.System.Data.DataColumn("TNG_HandlerComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_HandlerComments)
            Me.columnTNG_Count = New Global.System.Data.DataColumn("TNG_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Count)
            Me.columnTNG_TeamType = New Global.System.Data.DataColumn("TNG_TeamType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_TeamType)
            Me.columnTNG_StartMiles = New Global.System.Data.DataColumn("TNG_StartMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_StartMiles)
            Me.columnTNG_EndMiles = New Global.System.Data.DataColumn("TNG_EndMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_EndMiles)
            Me.columnTNG_TotalMiles = New Global.System.Data.DataColumn("TNG_TotalMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_TotalMiles)
            Me.columnTNG_GroundCond = New Global.System.Data.DataColumn("TNG_GroundCond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_GroundCond)
            Me.columnTNG_Weather1 = New Global.System.Data.DataColumn("TNG_Weather1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Weather1)
            Me.columnTNG_Weather2 = New Global.System.Data.DataColumn("TNG_Weather2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Weather2)
            Me.columnTNG_Temp = New Global.System.Data.DataColumn("TNG_Temp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Temp)
            Me.columnTNG_WindDir = New Global.System.Data.DataColumn("TNG_WindDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_WindDir)
            Me.columnTNG_DutyStat = New Global.System.Data.DataColumn("TNG_DutyStat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_DutyStat)
            Me.columnTNG_HandlerTraining = New Global.System.Data.DataColumn("TNG_HandlerTraining", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_HandlerTraining)
            Me.columnTNG_Type = New Global.System.Data.DataColumn("TNG_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Type)
            Me.columnTNG_TeamID = New Global.System.Data.DataColumn("TNG_TeamID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_TeamID)
            Me.columnTNG_CompTime = New Global.System.Data.DataColumn("TNG_CompTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_CompTime)
            Me.columnTNG_NonComp = New Global.System.Data.DataColumn("TNG_NonComp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_NonComp)
            Me.columnTNG_ClassName = New Global.System.Data.DataColumn("TNG_ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_ClassName)
            Me.columnTNG_Classinfo = New Global.System.Data.DataColumn("TNG_Classinfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_Classinfo)
            Me.columnTNG_ClassToResume = New Global.System.Data.DataColumn("TNG_ClassToResume", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_ClassToResume)
            Me.columnTNG_AgyNumber = New Global.System.Data.DataColumn("TNG_AgyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_AgyNumber)
            Me.columnTNG_ActPresent = New Global.System.Data.DataColumn("TNG_ActPresent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTNG_ActPresent)
            Me.columnTngAct_ID = New Global.System.Data.DataColumn("TngAct_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_ID)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnExpr1)
            Me.columnTngAct_Type = New Global.System.Data.DataColumn("TngAct_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Type)
            Me.columnTngAct_Amount = New Global.System.Data.DataColumn("TngAct_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Amount)
            Me.columnTngAct_Unit = New Global.System.Data.DataColumn("TngAct_Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Unit)
            Me.columnTngAct_Date = New Global.System.Data.DataColumn("TngAct_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Date)
            Me.columnTngAct_Wgt = New Global.System.Data.DataColumn("TngAct_Wgt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Wgt)
            Me.columnTngAct_WgtUnit = New Global.System.Data.DataColumn("TngAct_WgtUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_WgtUnit)
            Me.columnTngAct_WgtLbs = New Global.System.Data.DataColumn("TngAct_WgtLbs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_WgtLbs)
            Me.columnTngAct_BakeTime = New Global.System.Data.DataColumn("TngAct_BakeTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_BakeTime)
            Me.columnTngAct_Located = New Global.System.Data.DataColumn("TngAct_Located", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Located)
            Me.columnTngAct_Released = New Global.System.Data.DataColumn("TngAct_Released", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Released)
            Me.columnTngAct_EngProperly = New Global.System.Data.DataColumn("TngAct_EngProperly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_EngProperly)
            Me.columnTngAct_HideLoc = New Global.System.Data.DataColumn("TngAct_HideLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_HideLoc)
            Me.columnTngAct_NarcLoc = New Global.System.Data.DataColumn("TngAct_NarcLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_NarcLoc)
            Me.columnTngAct_Performance = New Global.System.Data.DataColumn("TngAct_Performance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Performance)
            Me.columnTngAct_Hgt = New Global.System.Data.DataColumn("TngAct_Hgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Hgt)
            Me.columnTngAct_Depth = New Global.System.Data.DataColumn("TngAct_Depth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Depth)
            Me.columnTngAct_Note = New Global.System.Data.DataColumn("TngAct_Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_Note)
            Me.columnAGY_AgencyName = New Global.System.Data.DataColumn("AGY_AgencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAGY_AgencyName)
            Me.columnTngAct_SearchEval = New Global.System.Data.DataColumn("TngAct_SearchEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_SearchEval)
            Me.columnTngAct_IndicateEval = New Global.System.Data.DataColumn("TngAct_IndicateEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_IndicateEval)
            Me.columnTngAct_DifficultyEval = New Global.System.Data.DataColumn("TngAct_DifficultyEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_DifficultyEval)
            Me.columnTngAct_TrackDistFt = New Global.System.Data.DataColumn("TngAct_TrackDistFt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_TrackDistFt)
            Me.columnTngAct_TrackScentItemUsed = New Global.System.Data.DataColumn("TngAct_TrackScentItemUsed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_TrackScentItemUsed)
            Me.columnTngAct_TrackScentItem = New Global.System.Data.DataColumn("TngAct_TrackScentItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_TrackScentItem)
            Me.columnTngAct_DistractionExpl = New Global.System.Data.DataColumn("TngAct_DistractionExpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTngAct_DistractionExpl)
            Me.columnTNG_ID.MaxLength = 50
            Me.columnTNG_Handler.MaxLength = 50
            Me.columnTNG_K9.MaxLength = 35
            Me.columnTNG_Location.MaxLength = 100
            Me.columnTNG_City.MaxLength = 50
            Me.columnTNG_District.MaxLength = 25
            Me.columnTNG_Summary.MaxLength = 536870910
            Me.columnTNG_HandlerComments.MaxLength = 536870910
            Me.columnTNG_TeamType.MaxLength = 25
            Me.columnTNG_GroundCond.MaxLength = 35
            Me.columnTNG_Weather1.MaxLength = 25
            Me.columnTNG_Weather2.MaxLength = 25
            Me.columnTNG_WindDir.MaxLength = 10
            Me.columnTNG_Type.MaxLength = 50
            Me.columnTNG_TeamID.MaxLength = 35
            Me.columnTNG_ClassName.MaxLength = 50
            Me.columnTNG_Classinfo.MaxLength = 536870910
            Me.columnTNG_AgyNumber.MaxLength = 20
            Me.columnTngAct_ID.MaxLength = 50
            Me.columnExpr1.MaxLength = 50
            Me.columnTngAct_Type.MaxLength = 40
            Me.columnTngAct_Unit.MaxLength = 50
            Me.columnTngAct_WgtUnit.MaxLength = 20
            Me.columnTngAct_BakeTime.MaxLength = 50
            Me.columnTngAct_EngProperly.MaxLength = 35
            Me.columnTngAct_HideLoc.MaxLength = 50
            Me.columnTngAct_NarcLoc.MaxLength = 50
            Me.columnTngAct_Performance.MaxLength = 50
            Me.columnTngAct_Hgt.MaxLength = 20
            Me.columnTngAct_Depth.MaxLength = 20
            Me.columnTngAct_Note.MaxLength = 536870910
            Me.columnAGY_AgencyName.MaxLength = 50
            Me.columnTngAct_TrackScentItem.MaxLength = 50
            Me.columnTngAct_DistractionExpl.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDataTable1Row() As DataTable1Row
            Return CType(Me.NewRow,DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataTable1RowChanged(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataTable1RowChanging(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataTable1RowDeleted(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataTable1RowDeleting(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
