Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageReportDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DepartTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_DepartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DepartTimeNull()
            Me(Me.tableUsageReportData.USE_DepartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ArriveTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_ArriveTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ArriveTimeNull()
            Me(Me.tableUsageReportData.USE_ArriveTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ClearTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_ClearTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ClearTimeNull()
            Me(Me.tableUsageReportData.USE_ClearTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TotTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_TotTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TotTimeNull()
            Me(Me.tableUsageReportData.USE_TotTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqOfficerNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_ReqOfficerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqOfficerNull()
            Me(Me.tableUsageReportData.USE_ReqOfficerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqAgyNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_ReqAgyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqAgyNull()
            Me(Me.tableUsageReportData.USE_ReqAgyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqForNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_ReqForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqForNull()
            Me(Me.tableUsageReportData.USE_ReqForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_HandlerNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_HandlerNull()
            Me(Me.tableUsageReportData.USE_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_K9Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_K9Null()
            Me(Me.tableUsageReportData.USE_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CountNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CountNull()
            Me(Me.tableUsageReportData.USE_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_BegMilesNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_BegMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_BegMilesNull()
            Me(Me.tableUsageReportData.USE_BegMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_EndMilesNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_EndMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_EndMilesNull()
            Me(Me.tableUsageReportData.USE_EndMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TotMilesNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_TotMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TotMilesNull()
            Me(Me.tableUsageReportData.USE_TotMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TeamNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TeamNull()
            Me(Me.tableUsageReportData.USE_TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_UOFNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_UOFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_UOFNull()
            Me(Me.tableUsageReportData.USE_UOFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqMethodNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_ReqMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqMethodNull()
            Me(Me.tableUsageReportData.USE_ReqMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CalloutNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_CalloutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CalloutNull()
            Me(Me.tableUsageReportData.USE_CalloutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_WarrantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantNull()
            Me(Me.tableUsageReportData.USE_WarrantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantNumNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_WarrantNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantNumNull()
            Me(Me.tableUsageReportData.USE_WarrantNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantByk9Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_WarrantByk9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantByk9Null()
            Me(Me.tableUsageReportData.USE_WarrantByk9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DutyStatNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_DutyStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DutyStatNull()
            Me(Me.tableUsageReportData.USE_DutyStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_GroundCondNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_GroundCondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_GroundCondNull()
            Me(Me.tableUsageReportData.USE_GroundCondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_Weather1Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_Weather1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_Weather1Null()
            Me(Me.tableUsageReportData.USE_Weather1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_Weather2Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_Weather2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_Weather2Null()
            Me(Me.tableUsageReportData.USE_Weather2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TempNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TempNull()
            Me(Me.tableUsageReportData.USE_TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WindNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_WindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WindNull()
            Me(Me.tableUsageReportData.USE_WindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ArrestsNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_ArrestsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ArrestsNull()
            Me(Me.tableUsageReportData.USE_ArrestsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_NumArrestsNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_NumArrestsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_NumArrestsNull()
            Me(Me.tableUsageReportData.USE_NumArrestsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CompTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_CompTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CompTimeNull()
            Me(Me.tableUsageReportData.USE_CompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_UnCompTimeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_UnCompTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_UnCompTimeNull()
            Me(Me.tableUsageReportData.USE_UnCompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_NarrativeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_NarrativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_NarrativeNull()
            Me(Me.tableUsageReportData.USE_NarrativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_IDNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_IDNull()
            Me(Me.tableUsageReportData.UseAct_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableUsageReportData.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TypeNull()
            Me(Me.tableUsageReportData.UseAct_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_NotesNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_NotesNull()
            Me(Me.tableUsageReportData.UseAct_NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_DateNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_DateNull()
            Me(Me.tableUsageReportData.UseAct_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_CountNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_CountNull()
            Me(Me.tableUsageReportData.UseAct_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtNull()
            Me(Me.tableUsageReportData.UseAct_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtUnitNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_WgtUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtUnitNull()
            Me(Me.tableUsageReportData.UseAct_WgtUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtLbsNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_WgtLbsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtLbsNull()
            Me(Me.tableUsageReportData.UseAct_WgtLbsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_ValueNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_ValueNull()
            Me(Me.tableUsageReportData.UseAct_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_JailLocNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_JailLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_JailLocNull()
            Me(Me.tableUsageReportData.UseAct_JailLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_LocTypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_LocTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_LocTypeNull()
            Me(Me.tableUsageReportData.UseAct_LocTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_FindTypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_FindTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_FindTypeNull()
            Me(Me.tableUsageReportData.UseAct_FindTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_PropertyNumNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_PropertyNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_PropertyNumNull()
            Me(Me.tableUsageReportData.UseAct_PropertyNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_AmountNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_AmountNull()
            Me(Me.tableUsageReportData.UseAct_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_ProperReleaseNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.UseAct_ProperReleaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_ProperReleaseNull()
            Me(Me.tableUsageReportData.UseAct_ProperReleaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_IDNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_IDNull()
            Me(Me.tableUsageReportData.SUS_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_LastNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_LastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_LastNull()
            Me(Me.tableUsageReportData.SUS_LastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_FirstNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_FirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_FirstNull()
            Me(Me.tableUsageReportData.SUS_FirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_MiddleNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_MiddleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_MiddleNull()
            Me(Me.tableUsageReportData.SUS_MiddleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_DOBNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_DOBNull()
            Me(Me.tableUsageReportData.SUS_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_SSNNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_SSNNull()
            Me(Me.tableUsageReportData.SUS_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_HGTNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_HGTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_HGTNull()
            Me(Me.tableUsageReportData.SUS_HGTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_WGTNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_WGTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_WGTNull()
            Me(Me.tableUsageReportData.SUS_WGTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_AddressNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_AddressNull()
            Me(Me.tableUsageReportData.SUS_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_JailedAtNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_JailedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_JailedAtNull()
            Me(Me.tableUsageReportData.SUS_JailedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_CityNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_CityNull()
            Me(Me.tableUsageReportData.SUS_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_StateNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_StateNull()
            Me(Me.tableUsageReportData.SUS_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_ZipNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_ZipNull()
            Me(Me.tableUsageReportData.SUS_ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_PhoneNull()
            Me(Me.tableUsageReportData.SUS_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr2Null()
            Me(Me.tableUsageReportData.Expr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_ArrestedNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_ArrestedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_ArrestedNull()
            Me(Me.tableUsageReportData.SUS_ArrestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_ChargesNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_ChargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_ChargesNull()
            Me(Me.tableUsageReportData.SUS_ChargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_DateOfOccNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_DateOfOccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_DateOfOccNull()
            Me(Me.tableUsageReportData.SUS_DateOfOccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.SUS_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_TypeNull()
            Me(Me.tableUsageReportData.SUS_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_IDNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_IDNull()
            Me(Me.tableUsageReportData.VEH_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.Expr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr3Null()
            Me(Me.tableUsageReportData.Expr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_OwnerNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_OwnerColumn)
        End Function
        
    End Class
    
End Class
