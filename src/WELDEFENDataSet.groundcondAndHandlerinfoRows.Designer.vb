Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class groundcondRow
        Inherits Global.System.Data.DataRow
        
        Private tablegroundcond As groundcondDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegroundcond = CType(Me.Table,groundcondDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ground_ID() As String
            Get
                Return CType(Me(Me.tablegroundcond.Ground_IDColumn),String)
            End Get
            Set
                Me(Me.tablegroundcond.Ground_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ground_Condition() As String
            Get
                Try 
                    Return CType(Me(Me.tablegroundcond.Ground_ConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ground_Condition' in table 'groundcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegroundcond.Ground_ConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ground_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablegroundcond.Ground_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ground_IsNew' in table 'groundcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegroundcond.Ground_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ground_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegroundcond.Ground_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ground_Stamp' in table 'groundcond' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegroundcond.Ground_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGround_ConditionNull() As Boolean
            Return Me.IsNull(Me.tablegroundcond.Ground_ConditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGround_ConditionNull()
            Me(Me.tablegroundcond.Ground_ConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGround_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablegroundcond.Ground_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGround_IsNewNull()
            Me(Me.tablegroundcond.Ground_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGround_StampNull() As Boolean
            Return Me.IsNull(Me.tablegroundcond.Ground_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGround_StampNull()
            Me(Me.tablegroundcond.Ground_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class handlerinfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablehandlerinfo As handlerinfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehandlerinfo = CType(Me.Table,handlerinfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Info() As String
            Get
                Return CType(Me(Me.tablehandlerinfo.Handler_InfoColumn),String)
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_InfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Badge() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_BadgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Badge' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_BadgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Rank() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_RankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Rank' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_DOB' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_SSN' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_StartDate' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Pic() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_PicColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Pic' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_PicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Hphone() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_HphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Hphone' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_HphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_IsOfficer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_IsOfficerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_IsOfficer' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_IsOfficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_CertState() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_CertStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_CertState' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_CertStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Address' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_City() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_City' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_PagerNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_PagerNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_PagerNum' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_PagerNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_PagerID() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_PagerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_PagerID' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_PagerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_District() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_District' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Wphone() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_WphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Wphone' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_WphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Jurisdiction() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_JurisdictionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Jurisdiction' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_JurisdictionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_WorkCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_WorkCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_WorkCity' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_WorkCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Wstate() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_WstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Wstate' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_WstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_EmergContact() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_EmergContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_EmergContact' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_EmergContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_ContactPhone' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_Cell' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_CellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Pass() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Acct_PassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Pass' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Acct_PassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Username() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Acct_UsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Username' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Acct_UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Level() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Acct_LevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Level' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Acct_LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_DefaultK9() As String
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_DefaultK9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_DefaultK9' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_DefaultK9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Handler_LastLog() As Date
            Get
                Try 
                    Return CType(Me(Me.tablehandlerinfo.Handler_LastLogColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Handler_LastLog' in table 'handlerinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehandlerinfo.Handler_LastLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_BadgeNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_BadgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_BadgeNull()
            Me(Me.tablehandlerinfo.Handler_BadgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_RankNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_RankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_RankNull()
            Me(Me.tablehandlerinfo.Handler_RankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_DOBNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_DOBNull()
            Me(Me.tablehandlerinfo.Handler_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_SSNNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_SSNNull()
            Me(Me.tablehandlerinfo.Handler_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_StartDateNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_StartDateNull()
            Me(Me.tablehandlerinfo.Handler_StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_PicNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_PicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_PicNull()
            Me(Me.tablehandlerinfo.Handler_PicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_HphoneNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_HphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_HphoneNull()
            Me(Me.tablehandlerinfo.Handler_HphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_IsOfficerNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_IsOfficerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_IsOfficerNull()
            Me(Me.tablehandlerinfo.Handler_IsOfficerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_CertStateNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_CertStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_CertStateNull()
            Me(Me.tablehandlerinfo.Handler_CertStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_AddressNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_AddressNull()
            Me(Me.tablehandlerinfo.Handler_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_CityNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_CityNull()
            Me(Me.tablehandlerinfo.Handler_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_PagerNumNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_PagerNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_PagerNumNull()
            Me(Me.tablehandlerinfo.Handler_PagerNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_PagerIDNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_PagerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_PagerIDNull()
            Me(Me.tablehandlerinfo.Handler_PagerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_DistrictNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_DistrictNull()
            Me(Me.tablehandlerinfo.Handler_DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_WphoneNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_WphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_WphoneNull()
            Me(Me.tablehandlerinfo.Handler_WphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_JurisdictionNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_JurisdictionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_JurisdictionNull()
            Me(Me.tablehandlerinfo.Handler_JurisdictionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandler_WorkCityNull() As Boolean
            Return Me.IsNull(Me.tablehandlerinfo.Handler_WorkCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandler_WorkCityNull()
            Me(Me.tablehandlerinfo.Handler_WorkCityColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
