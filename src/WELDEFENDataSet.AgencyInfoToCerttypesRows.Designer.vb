Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AgencyInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_BudgEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_BudgEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_BudgEnd' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_BudgEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_BAKPathName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_BAKPathNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_BAKPathName' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_BAKPathNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_AgencyNameNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_AgencyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_AgencyNameNull()
            Me(Me.tableAgencyInfo.AGY_AgencyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_Address1Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_Address1Null()
            Me(Me.tableAgencyInfo.AGY_Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_URLNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_URLNull()
            Me(Me.tableAgencyInfo.AGY_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_EmailNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_EmailNull()
            Me(Me.tableAgencyInfo.AGY_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_PhoneNull()
            Me(Me.tableAgencyInfo.AGY_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_FAXNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_FAXNull()
            Me(Me.tableAgencyInfo.AGY_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_AdministratorNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_AdministratorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_AdministratorNull()
            Me(Me.tableAgencyInfo.AGY_AdministratorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG1Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_REG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG1Null()
            Me(Me.tableAgencyInfo.AGY_REG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG2Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_REG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG2Null()
            Me(Me.tableAgencyInfo.AGY_REG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG3Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_REG3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG3Null()
            Me(Me.tableAgencyInfo.AGY_REG3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG4Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_REG4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG4Null()
            Me(Me.tableAgencyInfo.AGY_REG4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG5Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_REG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG5Null()
            Me(Me.tableAgencyInfo.AGY_REG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_CurrentDateNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_CurrentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_CurrentDateNull()
            Me(Me.tableAgencyInfo.AGY_CurrentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_RegisteredNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_RegisteredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_RegisteredNull()
            Me(Me.tableAgencyInfo.AGY_RegisteredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_UsesNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_UsesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_UsesNull()
            Me(Me.tableAgencyInfo.AGY_UsesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_BudgetYRNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_BudgetYRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_BudgetYRNull()
            Me(Me.tableAgencyInfo.AGY_BudgetYRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_Pref1Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_Pref1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_Pref1Null()
            Me(Me.tableAgencyInfo.AGY_Pref1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_Pref2Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_Pref2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_Pref2Null()
            Me(Me.tableAgencyInfo.AGY_Pref2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_Pref3Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_Pref3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_Pref3Null()
            Me(Me.tableAgencyInfo.AGY_Pref3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_Pref4Null() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_Pref4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_Pref4Null()
            Me(Me.tableAgencyInfo.AGY_Pref4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_TempRegDateNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_TempRegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_TempRegDateNull()
            Me(Me.tableAgencyInfo.AGY_TempRegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_FinalREGNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_FinalREGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_FinalREGNull()
            Me(Me.tableAgencyInfo.AGY_FinalREGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_BudgStartNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_BudgStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_BudgStartNull()
            Me(Me.tableAgencyInfo.AGY_BudgStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_BudgEndNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_BudgEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_BudgEndNull()
            Me(Me.tableAgencyInfo.AGY_BudgEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_BAKPathNameNull() As Boolean
            Return Me.IsNull(Me.tableAgencyInfo.AGY_BAKPathNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_BAKPathNameNull()
            Me(Me.tableAgencyInfo.AGY_BAKPathNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class aidtypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableaidtypes As aidtypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaidtypes = CType(Me.Table,aidtypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aidtype_ID() As String
            Get
                Return CType(Me(Me.tableaidtypes.Aidtype_IDColumn),String)
            End Get
            Set
                Me(Me.tableaidtypes.Aidtype_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aidtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableaidtypes.aidtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aidtype' in table 'aidtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaidtypes.aidtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aidtype_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableaidtypes.Aidtype_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aidtype_IsNew' in table 'aidtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaidtypes.Aidtype_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aidtype_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableaidtypes.Aidtype_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aidtype_Stamp' in table 'aidtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaidtypes.Aidtype_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaidtypeNull() As Boolean
            Return Me.IsNull(Me.tableaidtypes.aidtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaidtypeNull()
            Me(Me.tableaidtypes.aidtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAidtype_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableaidtypes.Aidtype_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAidtype_IsNewNull()
            Me(Me.tableaidtypes.Aidtype_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAidtype_StampNull() As Boolean
            Return Me.IsNull(Me.tableaidtypes.Aidtype_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAidtype_StampNull()
            Me(Me.tableaidtypes.Aidtype_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class certsRow
        Inherits Global.System.Data.DataRow
        
        Private tablecerts As certsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecerts = CType(Me.Table,certsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_ID() As String
            Get
                Return CType(Me(Me.tablecerts.Cert_IDColumn),String)
            End Get
            Set
                Me(Me.tablecerts.Cert_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Org() As String
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_OrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Org' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_OrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Date' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Exp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_ExpColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Exp' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_ExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_K9name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_K9nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_K9name' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_K9nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Handler' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Loc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_LocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Loc' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_LocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Status' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Team() As String
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_TeamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Team' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_TeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_For() As String
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_ForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_For' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_ForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_IsNew' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecerts.Cert_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Stamp' in table 'certs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerts.Cert_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_OrgNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_OrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_OrgNull()
            Me(Me.tablecerts.Cert_OrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_DateNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_DateNull()
            Me(Me.tablecerts.Cert_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_ExpNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_ExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_ExpNull()
            Me(Me.tablecerts.Cert_ExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_K9nameNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_K9nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_K9nameNull()
            Me(Me.tablecerts.Cert_K9nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_HandlerNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_HandlerNull()
            Me(Me.tablecerts.Cert_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_LocNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_LocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_LocNull()
            Me(Me.tablecerts.Cert_LocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_StatusNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_StatusNull()
            Me(Me.tablecerts.Cert_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_TeamNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_TeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_TeamNull()
            Me(Me.tablecerts.Cert_TeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_ForNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_ForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_ForNull()
            Me(Me.tablecerts.Cert_ForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_IsNewNull()
            Me(Me.tablecerts.Cert_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_StampNull() As Boolean
            Return Me.IsNull(Me.tablecerts.Cert_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_StampNull()
            Me(Me.tablecerts.Cert_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcerttypesRows() As certtypesRow()
            If (Me.Table.ChildRelations("certs_certtypes") Is Nothing) Then
                Return New certtypesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("certs_certtypes")),certtypesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class certtypesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecerttypes As certtypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecerttypes = CType(Me.Table,certtypesDataTable)
        End Sub
        
    End Class
    
End Class
