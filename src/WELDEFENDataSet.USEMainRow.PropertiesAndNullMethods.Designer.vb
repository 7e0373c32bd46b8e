Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class USEMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_TotMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_TotMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_TotMiles' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_TotMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Team() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_TeamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Team' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_UOF() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_UOFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_UOF' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_UOFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ReqMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqMethod' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ReqMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Callout() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_CalloutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Callout' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_CalloutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Warrant() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_WarrantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Warrant' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_WarrantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_WarrantNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_WarrantNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_WarrantNum' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_WarrantNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_WarrantByk9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_WarrantByk9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_WarrantByk9' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_WarrantByk9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_DutyStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_DutyStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_DutyStat' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_DutyStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_GroundCond() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_GroundCondColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_GroundCond' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_GroundCondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Weather1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_Weather1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Weather1' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_Weather1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Weather2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_Weather2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Weather2' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_Weather2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Temp() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_TempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Temp' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Wind() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_WindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Wind' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_WindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Arrests() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ArrestsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Arrests' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ArrestsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_NumArrests() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_NumArrestsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_NumArrests' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_NumArrestsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_CompTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_CompTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_CompTime' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_CompTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_UnCompTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_UnCompTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_UnCompTime' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_UnCompTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Narrative() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_NarrativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Narrative' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_NarrativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ActPresent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ActPresentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ActPresent' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ActPresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_IsNew' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Stamp' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_AgyNumNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_AgyNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_AgyNumNull()
            Me(Me.tableUSEMain.USE_AgyNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DateNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DateNull()
            Me(Me.tableUSEMain.USE_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_LocAddressNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_LocAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_LocAddressNull()
            Me(Me.tableUSEMain.USE_LocAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_LocCityNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_LocCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_LocCityNull()
            Me(Me.tableUSEMain.USE_LocCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DistrictNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DistrictNull()
            Me(Me.tableUSEMain.USE_DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TypeNull()
            Me(Me.tableUSEMain.USE_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DepartTimeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_DepartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DepartTimeNull()
            Me(Me.tableUSEMain.USE_DepartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ArriveTimeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ArriveTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ArriveTimeNull()
            Me(Me.tableUSEMain.USE_ArriveTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ClearTimeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ClearTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ClearTimeNull()
            Me(Me.tableUSEMain.USE_ClearTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TotTimeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_TotTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TotTimeNull()
            Me(Me.tableUSEMain.USE_TotTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqOfficerNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ReqOfficerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqOfficerNull()
            Me(Me.tableUSEMain.USE_ReqOfficerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqAgyNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ReqAgyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqAgyNull()
            Me(Me.tableUSEMain.USE_ReqAgyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqForNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ReqForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqForNull()
            Me(Me.tableUSEMain.USE_ReqForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_HandlerNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_HandlerNull()
            Me(Me.tableUSEMain.USE_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_K9Null() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_K9Null()
            Me(Me.tableUSEMain.USE_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CountNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CountNull()
            Me(Me.tableUSEMain.USE_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_BegMilesNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_BegMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_BegMilesNull()
            Me(Me.tableUSEMain.USE_BegMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_EndMilesNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_EndMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_EndMilesNull()
            Me(Me.tableUSEMain.USE_EndMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TotMilesNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_TotMilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TotMilesNull()
            Me(Me.tableUSEMain.USE_TotMilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TeamNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TeamNull()
            Me(Me.tableUSEMain.USE_TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_UOFNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_UOFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_UOFNull()
            Me(Me.tableUSEMain.USE_UOFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ReqMethodNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ReqMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ReqMethodNull()
            Me(Me.tableUSEMain.USE_ReqMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CalloutNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_CalloutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CalloutNull()
            Me(Me.tableUSEMain.USE_CalloutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_WarrantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantNull()
            Me(Me.tableUSEMain.USE_WarrantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantNumNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_WarrantNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantNumNull()
            Me(Me.tableUSEMain.USE_WarrantNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WarrantByk9Null() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_WarrantByk9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WarrantByk9Null()
            Me(Me.tableUSEMain.USE_WarrantByk9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DutyStatNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_DutyStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DutyStatNull()
            Me(Me.tableUSEMain.USE_DutyStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_GroundCondNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_GroundCondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_GroundCondNull()
            Me(Me.tableUSEMain.USE_GroundCondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_Weather1Null() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_Weather1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_Weather1Null()
            Me(Me.tableUSEMain.USE_Weather1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_Weather2Null() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_Weather2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_Weather2Null()
            Me(Me.tableUSEMain.USE_Weather2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TempNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TempNull()
            Me(Me.tableUSEMain.USE_TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_WindNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_WindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_WindNull()
            Me(Me.tableUSEMain.USE_WindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ArrestsNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ArrestsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ArrestsNull()
            Me(Me.tableUSEMain.USE_ArrestsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_NumArrestsNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_NumArrestsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_NumArrestsNull()
            Me(Me.tableUSEMain.USE_NumArrestsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_CompTimeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_CompTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_CompTimeNull()
            Me(Me.tableUSEMain.USE_CompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_UnCompTimeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_UnCompTimeColumn)
        End Function
        
    End Class
    
End Class
