Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_TrackScentItemUsed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TngAct_TrackScentItemUsedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_TrackScentItemUsed' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TngAct_TrackScentItemUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_TrackScentItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TngAct_TrackScentItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_TrackScentItem' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TngAct_TrackScentItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_DistractionExpl() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TngAct_DistractionExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_DistractionExpl' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TngAct_DistractionExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_IDNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_IDNull()
            Me(Me.tableDataTable1.TNG_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_DateNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_DateNull()
            Me(Me.tableDataTable1.TNG_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_StartNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_StartNull()
            Me(Me.tableDataTable1.TNG_StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_FinishNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_FinishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_FinishNull()
            Me(Me.tableDataTable1.TNG_FinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TotalTimeNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_TotalTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TotalTimeNull()
            Me(Me.tableDataTable1.TNG_TotalTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_HandlerNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_HandlerNull()
            Me(Me.tableDataTable1.TNG_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_K9Null() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_K9Null()
            Me(Me.tableDataTable1.TNG_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_LocationNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_LocationNull()
            Me(Me.tableDataTable1.TNG_LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_CityNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_CityNull()
            Me(Me.tableDataTable1.TNG_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_DistrictNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_DistrictNull()
            Me(Me.tableDataTable1.TNG_DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_SummaryNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_SummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_SummaryNull()
            Me(Me.tableDataTable1.TNG_SummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_HandlerCommentsNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_HandlerCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_HandlerCommentsNull()
            Me(Me.tableDataTable1.TNG_HandlerCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_CountNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_CountNull()
            Me(Me.tableDataTable1.TNG_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TeamTypeNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_TeamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TeamTypeNull()
            Me(Me.tableDataTable1.TNG_TeamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_StartMilesNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_StartMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_StartMilesNull()
            Me(Me.tableDataTable1.TNG_StartMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_EndMilesNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_EndMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_EndMilesNull()
            Me(Me.tableDataTable1.TNG_EndMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TotalMilesNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_TotalMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TotalMilesNull()
            Me(Me.tableDataTable1.TNG_TotalMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_GroundCondNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_GroundCondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_GroundCondNull()
            Me(Me.tableDataTable1.TNG_GroundCondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_Weather1Null() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_Weather1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_Weather1Null()
            Me(Me.tableDataTable1.TNG_Weather1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_Weather2Null() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_Weather2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_Weather2Null()
            Me(Me.tableDataTable1.TNG_Weather2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TempNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TempNull()
            Me(Me.tableDataTable1.TNG_TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_WindDirNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_WindDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_WindDirNull()
            Me(Me.tableDataTable1.TNG_WindDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_DutyStatNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_DutyStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_DutyStatNull()
            Me(Me.tableDataTable1.TNG_DutyStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_HandlerTrainingNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_HandlerTrainingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_HandlerTrainingNull()
            Me(Me.tableDataTable1.TNG_HandlerTrainingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TypeNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TypeNull()
            Me(Me.tableDataTable1.TNG_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_TeamIDNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_TeamIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_TeamIDNull()
            Me(Me.tableDataTable1.TNG_TeamIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_CompTimeNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_CompTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_CompTimeNull()
            Me(Me.tableDataTable1.TNG_CompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_NonCompNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_NonCompColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_NonCompNull()
            Me(Me.tableDataTable1.TNG_NonCompColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ClassNameNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ClassNameNull()
            Me(Me.tableDataTable1.TNG_ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ClassinfoNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_ClassinfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ClassinfoNull()
            Me(Me.tableDataTable1.TNG_ClassinfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ClassToResumeNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_ClassToResumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ClassToResumeNull()
            Me(Me.tableDataTable1.TNG_ClassToResumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_AgyNumberNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_AgyNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_AgyNumberNull()
            Me(Me.tableDataTable1.TNG_AgyNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_ActPresentNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TNG_ActPresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_ActPresentNull()
            Me(Me.tableDataTable1.TNG_ActPresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_IDNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_IDNull()
            Me(Me.tableDataTable1.TngAct_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableDataTable1.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableDataTable1.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TypeNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TypeNull()
            Me(Me.tableDataTable1.TngAct_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_AmountNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_AmountNull()
            Me(Me.tableDataTable1.TngAct_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_UnitNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_UnitNull()
            Me(Me.tableDataTable1.TngAct_UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DateNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DateNull()
            Me(Me.tableDataTable1.TngAct_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_WgtNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_WgtNull()
            Me(Me.tableDataTable1.TngAct_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_WgtUnitNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_WgtUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_WgtUnitNull()
            Me(Me.tableDataTable1.TngAct_WgtUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_WgtLbsNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_WgtLbsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_WgtLbsNull()
            Me(Me.tableDataTable1.TngAct_WgtLbsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_BakeTimeNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_BakeTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_BakeTimeNull()
            Me(Me.tableDataTable1.TngAct_BakeTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_LocatedNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_LocatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_LocatedNull()
            Me(Me.tableDataTable1.TngAct_LocatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_ReleasedNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_ReleasedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_ReleasedNull()
            Me(Me.tableDataTable1.TngAct_ReleasedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_EngProperlyNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_EngProperlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_EngProperlyNull()
            Me(Me.tableDataTable1.TngAct_EngProperlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_HideLocNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_HideLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_HideLocNull()
            Me(Me.tableDataTable1.TngAct_HideLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_NarcLocNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_NarcLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_NarcLocNull()
            Me(Me.tableDataTable1.TngAct_NarcLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_PerformanceNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_PerformanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_PerformanceNull()
            Me(Me.tableDataTable1.TngAct_PerformanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_HgtNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_HgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_HgtNull()
            Me(Me.tableDataTable1.TngAct_HgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DepthNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_DepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DepthNull()
            Me(Me.tableDataTable1.TngAct_DepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_NoteNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_NoteNull()
            Me(Me.tableDataTable1.TngAct_NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_AgencyNameNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.AGY_AgencyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_AgencyNameNull()
            Me(Me.tableDataTable1.AGY_AgencyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_SearchEvalNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_SearchEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_SearchEvalNull()
            Me(Me.tableDataTable1.TngAct_SearchEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_IndicateEvalNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_IndicateEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_IndicateEvalNull()
            Me(Me.tableDataTable1.TngAct_IndicateEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DifficultyEvalNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_DifficultyEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DifficultyEvalNull()
            Me(Me.tableDataTable1.TngAct_DifficultyEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackDistFtNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_TrackDistFtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackDistFtNull()
            Me(Me.tableDataTable1.TngAct_TrackDistFtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackScentItemUsedNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_TrackScentItemUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackScentItemUsedNull()
            Me(Me.tableDataTable1.TngAct_TrackScentItemUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackScentItemNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_TrackScentItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackScentItemNull()
            Me(Me.tableDataTable1.TngAct_TrackScentItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DistractionExplNull() As Boolean
            Return Me.IsNull(Me.tableDataTable1.TngAct_DistractionExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DistractionExplNull()
            Me(Me.tableDataTable1.TngAct_DistractionExplColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LogCiteTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableLogCiteTable As LogCiteTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLogCiteTable = CType(Me.Table,LogCiteTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Expr1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
