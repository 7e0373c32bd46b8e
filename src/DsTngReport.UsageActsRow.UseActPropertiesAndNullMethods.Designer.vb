Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageActsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Value' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_JailLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_JailLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_JailLoc' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_JailLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_LocType() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_LocTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_LocType' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_LocTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_FindType() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_FindTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_FindType' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_FindTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_PropertyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_PropertyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_PropertyNum' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_PropertyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Amount' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_ProperRelease() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_ProperReleaseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_ProperRelease' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_ProperReleaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_HasParent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_HasParentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_HasParent' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_HasParentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_IsNew' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Stamp' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_SearchEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_SearchEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_SearchEval' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_SearchEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_IndicateEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_IndicateEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_IndicateEval' in table 'UsageActs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_IndicateEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_DifficultyEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_DifficultyEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_DifficultyEval' in table 'UsageActs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_DifficultyEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackDistFt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_TrackDistFtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackDistFt' in table 'UsageActs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_TrackDistFtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackScentItemUsed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_TrackScentItemUsedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackScentItemUsed' in table 'UsageActs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_TrackScentItemUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackScentItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.UseAct_TrackScentItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackScentItem' in table 'UsageActs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.UseAct_TrackScentItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IDNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IDNull()
            Me(Me.tableUsageActs.USE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_AgyNumNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_AgyNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_AgyNumNull()
            Me(Me.tableUsageActs.USE_AgyNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DateNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DateNull()
            Me(Me.tableUsageActs.USE_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_LocAddressNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_LocAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_LocAddressNull()
            Me(Me.tableUsageActs.USE_LocAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_LocCityNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_LocCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_LocCityNull()
            Me(Me.tableUsageActs.USE_LocCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DistrictNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DistrictNull()
            Me(Me.tableUsageActs.USE_DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TypeNull()
            Me(Me.tableUsageActs.USE_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DepartTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_DepartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DepartTimeNull()
            Me(Me.tableUsageActs.USE_DepartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ArriveTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ArriveTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ArriveTimeNull()
            Me(Me.tableUsageActs.USE_ArriveTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ClearTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ClearTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ClearTimeNull()
            Me(Me.tableUsageActs.USE_ClearTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TotTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_TotTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TotTimeNull()
            Me(Me.tableUsageActs.USE_TotTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqOfficerNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ReqOfficerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqOfficerNull()
            Me(Me.tableUsageActs.USE_ReqOfficerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqAgyNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ReqAgyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqAgyNull()
            Me(Me.tableUsageActs.USE_ReqAgyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqForNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ReqForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqForNull()
            Me(Me.tableUsageActs.USE_ReqForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_HandlerNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_HandlerNull()
            Me(Me.tableUsageActs.USE_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_K9Null() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_K9Null()
            Me(Me.tableUsageActs.USE_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CountNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CountNull()
            Me(Me.tableUsageActs.USE_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_BegMilesNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_BegMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_BegMilesNull()
            Me(Me.tableUsageActs.USE_BegMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_EndMilesNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_EndMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_EndMilesNull()
            Me(Me.tableUsageActs.USE_EndMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TotMilesNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_TotMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TotMilesNull()
            Me(Me.tableUsageActs.USE_TotMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TeamNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TeamNull()
            Me(Me.tableUsageActs.USE_TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_UOFNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_UOFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_UOFNull()
            Me(Me.tableUsageActs.USE_UOFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqMethodNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ReqMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqMethodNull()
            Me(Me.tableUsageActs.USE_ReqMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CalloutNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_CalloutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CalloutNull()
            Me(Me.tableUsageActs.USE_CalloutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_WarrantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantNull()
            Me(Me.tableUsageActs.USE_WarrantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantNumNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_WarrantNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantNumNull()
            Me(Me.tableUsageActs.USE_WarrantNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_Weather1Null() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_Weather1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_Weather1Null()
            Me(Me.tableUsageActs.USE_Weather1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DutyStatNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_DutyStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DutyStatNull()
            Me(Me.tableUsageActs.USE_DutyStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantByk9Null() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_WarrantByk9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantByk9Null()
            Me(Me.tableUsageActs.USE_WarrantByk9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_GroundCondNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_GroundCondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_GroundCondNull()
            Me(Me.tableUsageActs.USE_GroundCondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_Weather2Null() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_Weather2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_Weather2Null()
            Me(Me.tableUsageActs.USE_Weather2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TempNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TempNull()
            Me(Me.tableUsageActs.USE_TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WindNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_WindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WindNull()
            Me(Me.tableUsageActs.USE_WindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ArrestsNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ArrestsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ArrestsNull()
            Me(Me.tableUsageActs.USE_ArrestsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_NumArrestsNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_NumArrestsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_NumArrestsNull()
            Me(Me.tableUsageActs.USE_NumArrestsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CompTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_CompTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CompTimeNull()
            Me(Me.tableUsageActs.USE_CompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_UnCompTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_UnCompTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_UnCompTimeNull()
            Me(Me.tableUsageActs.USE_UnCompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_NarrativeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_NarrativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_NarrativeNull()
            Me(Me.tableUsageActs.USE_NarrativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ActPresentNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_ActPresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ActPresentNull()
            Me(Me.tableUsageActs.USE_ActPresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IsNewNull()
            Me(Me.tableUsageActs.USE_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_StampNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.USE_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_StampNull()
            Me(Me.tableUsageActs.USE_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_IDNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_IDNull()
            Me(Me.tableUsageActs.UseAct_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableUsageActs.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableUsageActs.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_TypeColumn)
        End Function
        
    End Class
    
End Class
