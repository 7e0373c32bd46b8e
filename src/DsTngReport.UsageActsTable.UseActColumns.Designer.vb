Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageActsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_WgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Wgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_WgtUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_WgtUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_WgtLbsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_WgtLbs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_JailLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_JailLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_LocTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_LocType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_FindTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_FindType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_PropertyNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_PropertyNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_ProperReleaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_ProperRelease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_HasParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_HasParent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_SearchEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_SearchEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_IndicateEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_IndicateEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_DifficultyEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_DifficultyEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackDistFtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackDistFt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackScentItemUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackScentItemUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackScentItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackScentItem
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsageActsRow
            Get
                Return CType(Me.Rows(index),UsageActsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsageActsRow(ByVal row As UsageActsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsageActsRow( _
                    ByVal USE_ID As String,  _
                    ByVal USE_AgyNum As String,  _
                    ByVal USE_Date As Date,  _
                    ByVal USE_LocAddress As String,  _
                    ByVal USE_LocCity As String,  _
                    ByVal USE_District As String,  _
                    ByVal USE_Type As String,  _
                    ByVal USE_DepartTime As Date,  _
                    ByVal USE_ArriveTime As Date,  _
                    ByVal USE_ClearTime As Date,  _
                    ByVal USE_TotTime As Decimal,  _
                    ByVal USE_ReqOfficer As String,  _
                    ByVal USE_ReqAgy As String,  _
                    ByVal USE_ReqFor As String,  _
                    ByVal USE_Handler As String,  _
                    ByVal USE_K9 As String,  _
                    ByVal USE_Count As Integer,  _
                    ByVal USE_BegMiles As Integer,  _
                    ByVal USE_EndMiles As Integer,  _
                    ByVal USE_TotMiles As Integer,  _
                    ByVal USE_Team As String,  _
                    ByVal USE_UOF As String,  _
                    ByVal USE_ReqMethod As String,  _
                    ByVal USE_Callout As Boolean,  _
                    ByVal USE_Warrant As String,  _
                    ByVal USE_WarrantNum As String,  _
                    ByVal USE_Weather1 As String,  _
                    ByVal USE_DutyStat As String,  _
                    ByVal USE_WarrantByk9 As Boolean,  _
                    ByVal USE_GroundCond As String,  _
                    ByVal USE_Weather2 As String,  _
                    ByVal USE_Temp As String,  _
                    ByVal USE_Wind As String,  _
                    ByVal USE_Arrests As String,  _
                    ByVal USE_NumArrests As Integer,  _
                    ByVal USE_CompTime As Decimal,  _
                    ByVal USE_UnCompTime As Decimal,  _
                    ByVal USE_Narrative As String,  _
                    ByVal USE_ActPresent As Boolean,  _
                    ByVal USE_IsNew As Boolean,  _
                    ByVal USE_Stamp As Date,  _
                    ByVal UseAct_ID As String,  _
                    ByVal Expr1 As String,  _
                    ByVal UseAct_Type As String,  _
                    ByVal UseAct_Notes As String,  _
                    ByVal UseAct_Date As Date,  _
                    ByVal UseAct_Count As Integer,  _
                    ByVal UseAct_Wgt As Decimal,  _
                    ByVal UseAct_WgtUnit As String,  _
                    ByVal UseAct_WgtLbs As Decimal,  _
                    ByVal UseAct_Value As Decimal,  _
                    ByVal UseAct_JailLoc As String,  _
                    ByVal UseAct_LocType As String,  _
                    ByVal UseAct_FindType As String,  _
                    ByVal UseAct_PropertyNum As String,  _
                    ByVal UseAct_Amount As Integer,  _
                    ByVal UseAct_ProperRelease As Boolean,  _
                    ByVal UseAct_HasParent As Boolean,  _
                    ByVal UseAct_IsNew As Boolean,  _
                    ByVal UseAct_Stamp As Date,  _
                    ByVal UseAct_SearchEval As Integer,  _
                    ByVal UseAct_IndicateEval As Integer,  _
                    ByVal UseAct_DifficultyEval As Integer,  _
                    ByVal UseAct_TrackDistFt As Integer,  _
                    ByVal UseAct_TrackScentItemUsed As Boolean,  _
                    ByVal UseAct_TrackScentItem As String) As UsageActsRow
            Dim rowUsageActsRow As UsageActsRow = CType(Me.NewRow,UsageActsRow)
            Dim columnValuesArray() As Object = New Object() {USE_ID, USE_AgyNum, USE_Date, USE_LocAddress, USE_LocCity, USE_District, USE_Type, USE_DepartTime, USE_ArriveTime, USE_ClearTime, USE_TotTime, USE_ReqOfficer, USE_ReqAgy, USE_ReqFor, USE_Handler, USE_K9, USE_Count, USE_BegMiles, USE_EndMiles, USE_TotMiles, USE_Team, USE_UOF, USE_ReqMethod, USE_Callout, USE_Warrant, USE_WarrantNum, USE_Weather1, USE_DutyStat, USE_WarrantByk9, USE_GroundCond, USE_Weather2, USE_Temp, USE_Wind, USE_Arrests, USE_NumArrests, USE_CompTime, USE_UnCompTime, USE_Narrative, USE_ActPresent, USE_IsNew, USE_Stamp, UseAct_ID, Expr1, UseAct_Type, UseAct_Notes, UseAct_Date, UseAct_Count, UseAct_Wgt, UseAct_WgtUnit, UseAct_WgtLbs, UseAct_Value, UseAct_JailLoc, UseAct_LocType, UseAct_FindType, UseAct_PropertyNum, UseAct_Amount, UseAct_ProperRelease, UseAct_HasParent, UseAct_IsNew, UseAct_Stamp, UseAct_SearchEval, UseAct_IndicateEval, UseAct_DifficultyEval, UseAct_TrackDistFt, UseAct_TrackScentItemUsed, UseAct_TrackScentItem}
            rowUsageActsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsageActsRow)
            Return rowUsageActsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsageActsDataTable = CType(MyBase.Clone,UsageActsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsageActsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUSE_ID = MyBase.Columns("USE_ID")
            Me.columnUSE_AgyNum = MyBase.Columns("USE_AgyNum")
            Me.columnUSE_Date = MyBase.Columns("USE_Date")
            Me.columnUSE_LocAddress = MyBase.Columns("USE_LocAddress")
            Me.columnUSE_LocCity = MyBase.Columns("USE_LocCity")
            Me.columnUSE_District = MyBase.Columns("USE_District")
            Me.columnUSE_Type = MyBase.Columns("USE_Type")
            Me.columnUSE_DepartTime = MyBase.Columns("USE_DepartTime")
            Me.columnUSE_ArriveTime = MyBase.Columns("USE_ArriveTime")
            Me.columnUSE_ClearTime = MyBase.Columns("USE_ClearTime")
            Me.columnUSE_TotTime = MyBase.Columns("USE_TotTime")
            Me.columnUSE_ReqOfficer = MyBase.Columns("USE_ReqOfficer")
            Me.columnUSE_ReqAgy = MyBase.Columns("USE_ReqAgy")
            Me.columnUSE_ReqFor = MyBase.Columns("USE_ReqFor")
            Me.columnUSE_Handler = MyBase.Columns("USE_Handler")
            Me.columnUSE_K9 = MyBase.Columns("USE_K9")
            Me.columnUSE_Count = MyBase.Columns("USE_Count")
            Me.columnUSE_BegMiles = MyBase.Columns("USE_BegMiles")
            Me.columnUSE_EndMiles = MyBase.Columns("USE_EndMiles")
            Me.columnUSE_TotMiles = MyBase.Columns("USE_TotMiles")
            Me.columnUSE_Team = MyBase.Columns("USE_Team")
            Me.columnUSE_UOF = MyBase.Columns("USE_UOF")
            Me.columnUSE_ReqMethod = MyBase.Columns("USE_ReqMethod")
            Me.columnUSE_Callout = MyBase.Columns("USE_Callout")
            Me.columnUSE_Warrant = MyBase.Columns("USE_Warrant")
            Me.columnUSE_WarrantNum = MyBase.Columns("USE_WarrantNum")
            Me.columnUSE_Weather1 = MyBase.Columns("USE_Weather1")
            Me.columnUSE_DutyStat = MyBase.Columns("USE_DutyStat")
            Me.columnUSE_WarrantByk9 = MyBase.Columns("USE_WarrantByk9")
            Me.columnUSE_GroundCond = MyBase.Columns("USE_GroundCond")
            Me.columnUSE_Weather2 = MyBase.Columns("USE_Weather2")
            Me.columnUSE_Temp = MyBase.Columns("USE_Temp")
            Me.columnUSE_Wind = MyBase.Columns("USE_Wind")
            Me.columnUSE_Arrests = MyBase.Columns("USE_Arrests")
            Me.columnUSE_NumArrests = MyBase.Columns("USE_NumArrests")
            Me.columnUSE_CompTime = MyBase.Columns("USE_CompTime")
            Me.columnUSE_UnCompTime = MyBase.Columns("USE_UnCompTime")
            Me.columnUSE_Narrative = MyBase.Columns("USE_Narrative")
            Me.columnUSE_ActPresent = MyBase.Columns("USE_ActPresent")
            Me.columnUSE_IsNew = MyBase.Columns("USE_IsNew")
            Me.columnUSE_Stamp = MyBase.Columns("USE_Stamp")
            Me.columnUseAct_ID = MyBase.Columns("UseAct_ID")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnUseAct_Type = MyBase.Columns("UseAct_Type")
            Me.columnUseAct_Notes = MyBase.Columns("UseAct_Notes")
            Me.columnUseAct_Date = MyBase.Columns("UseAct_Date")
            Me.columnUseAct_Count = MyBase.Columns("UseAct_Count")
            Me.columnUseAct_Wgt = MyBase.Columns("UseAct_Wgt")
            Me.columnUseAct_WgtUnit = MyBase.Columns("UseAct_WgtUnit")
            Me.columnUseAct_WgtLbs = MyBase.Columns("UseAct_WgtLbs")
            Me.columnUseAct_Value = MyBase.Columns("UseAct_Value")
            Me.columnUseAct_JailLoc = MyBase.Columns("UseAct_JailLoc")
            Me.columnUseAct_LocType = MyBase.Columns("UseAct_LocType")
            Me.columnUseAct_FindType = MyBase.Columns("UseAct_FindType")
            Me.columnUseAct_PropertyNum = MyBase.Columns("UseAct_PropertyNum")
            Me.columnUseAct_Amount = MyBase.Columns("UseAct_Amount")
            Me.columnUseAct_ProperRelease = MyBase.Columns("UseAct_ProperRelease")
            Me.columnUseAct_HasParent = MyBase.Columns("UseAct_HasParent")
            Me.columnUseAct_IsNew = MyBase.Columns("UseAct_IsNew")
            Me.columnUseAct_Stamp = MyBase.Columns("UseAct_Stamp")
            Me.columnUseAct_SearchEval = MyBase.Columns("UseAct_SearchEval")
            Me.columnUseAct_IndicateEval = MyBase.Columns("UseAct_IndicateEval")
            Me.columnUseAct_DifficultyEval = MyBase.Columns("UseAct_DifficultyEval")
            Me.columnUseAct_TrackDistFt = MyBase.Columns("UseAct_TrackDistFt")
            Me.columnUseAct_TrackScentItemUsed = MyBase.Columns("UseAct_TrackScentItemUsed")
            Me.columnUseAct_TrackScentItem = MyBase.Columns("UseAct_TrackScentItem")
        End Sub
        
    End Class
    
End Class
