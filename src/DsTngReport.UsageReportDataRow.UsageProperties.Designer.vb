Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageReportDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_LocCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_LocCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_LocCity' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_LocCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_District() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_District' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Type' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_DepartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_DepartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_DepartTime' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_DepartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ArriveTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_ArriveTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ArriveTime' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_ArriveTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ClearTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_ClearTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ClearTime' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_ClearTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_TotTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_TotTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_TotTime' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_TotTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqOfficer() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_ReqOfficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqOfficer' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_ReqOfficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqAgy() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_ReqAgyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqAgy' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_ReqAgyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_ReqForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqFor' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_ReqForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Handler' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_K9' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Count' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_BegMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_BegMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_BegMiles' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_BegMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_EndMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_EndMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_EndMiles' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_EndMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_TotMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_TotMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_TotMiles' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_TotMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Team() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_TeamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Team' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_UOF() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_UOFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_UOF' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_UOFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_ReqMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqMethod' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_ReqMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Callout() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_CalloutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Callout' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_CalloutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Warrant() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_WarrantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Warrant' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_WarrantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_WarrantNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_WarrantNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_WarrantNum' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_WarrantNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_WarrantByk9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_WarrantByk9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_WarrantByk9' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_WarrantByk9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_DutyStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_DutyStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_DutyStat' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_DutyStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_GroundCond() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_GroundCondColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_GroundCond' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_GroundCondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Weather1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_Weather1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Weather1' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_Weather1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Weather2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_Weather2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Weather2' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_Weather2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Temp() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_TempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Temp' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Wind() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_WindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Wind' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_WindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Arrests() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_ArrestsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Arrests' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_ArrestsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_NumArrests() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_NumArrestsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_NumArrests' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_NumArrestsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_CompTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_CompTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_CompTime' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_CompTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_UnCompTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_UnCompTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_UnCompTime' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_UnCompTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Narrative() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_NarrativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Narrative' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_NarrativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_ID' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Type' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Notes' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Date' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Count' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Wgt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_WgtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Wgt' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_WgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_WgtUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_WgtUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_WgtUnit' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_WgtUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_WgtLbs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_WgtLbsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_WgtLbs' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_WgtLbsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Value' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_ValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
