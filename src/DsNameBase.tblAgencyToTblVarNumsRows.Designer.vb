Partial Public Class DsNameBase
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblAgencyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_REG3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG3' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_REG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_REG4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG4' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_REG4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_REG5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG5' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_REG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_CurrentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_CurrentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_CurrentDate' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_CurrentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Registered() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_RegisteredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Registered' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_RegisteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Uses() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_UsesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Uses' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_UsesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_BudgetYR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_BudgetYRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_BudgetYR' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_BudgetYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_TempRegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_TempRegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_TempRegDate' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_TempRegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_FinalREG() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_FinalREGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_FinalREG' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_FinalREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_BAKPathName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_BAKPathNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_BAKPathName' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_BAKPathNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_IDNull()
            Me(Me.tabletblAgency.AGY_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_AgencyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_AgencyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_AgencyNameNull()
            Me(Me.tabletblAgency.AGY_AgencyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_Address1Null() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_Address1Null()
            Me(Me.tabletblAgency.AGY_Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_URLNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_URLNull()
            Me(Me.tabletblAgency.AGY_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_EmailNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_EmailNull()
            Me(Me.tabletblAgency.AGY_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_PhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_PhoneNull()
            Me(Me.tabletblAgency.AGY_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_FAXNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_FAXNull()
            Me(Me.tabletblAgency.AGY_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_AdministratorNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_AdministratorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_AdministratorNull()
            Me(Me.tabletblAgency.AGY_AdministratorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG1Null() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_REG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG1Null()
            Me(Me.tabletblAgency.AGY_REG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG2Null() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_REG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG2Null()
            Me(Me.tabletblAgency.AGY_REG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG3Null() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_REG3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG3Null()
            Me(Me.tabletblAgency.AGY_REG3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG4Null() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_REG4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG4Null()
            Me(Me.tabletblAgency.AGY_REG4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_REG5Null() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_REG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_REG5Null()
            Me(Me.tabletblAgency.AGY_REG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_CurrentDateNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_CurrentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_CurrentDateNull()
            Me(Me.tabletblAgency.AGY_CurrentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_RegisteredNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_RegisteredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_RegisteredNull()
            Me(Me.tabletblAgency.AGY_RegisteredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_UsesNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_UsesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_UsesNull()
            Me(Me.tabletblAgency.AGY_UsesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_BudgetYRNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_BudgetYRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_BudgetYRNull()
            Me(Me.tabletblAgency.AGY_BudgetYRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_TempRegDateNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_TempRegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_TempRegDateNull()
            Me(Me.tabletblAgency.AGY_TempRegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_FinalREGNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_FinalREGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_FinalREGNull()
            Me(Me.tabletblAgency.AGY_FinalREGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGY_BAKPathNameNull() As Boolean
            Return Me.IsNull(Me.tabletblAgency.AGY_BAKPathNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGY_BAKPathNameNull()
            Me(Me.tabletblAgency.AGY_BAKPathNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAliasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAlias As tblAliasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAlias = CType(Me.Table,tblAliasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alias_ID() As String
            Get
                Return CType(Me(Me.tabletblAlias.Alias_IDColumn),String)
            End Get
            Set
                Me(Me.tabletblAlias.Alias_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alias_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAlias.Alias_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alias_Name' in table 'tblAlias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAlias.Alias_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alias_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblAlias.Alias_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alias_DOB' in table 'tblAlias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAlias.Alias_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alias_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAlias.Alias_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alias_SSN' in table 'tblAlias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAlias.Alias_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAlias.Main_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_ID' in table 'tblAlias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAlias.Main_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainRow() As tblMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMaintblAlias")),tblMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMaintblAlias"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlias_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblAlias.Alias_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlias_NameNull()
            Me(Me.tabletblAlias.Alias_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlias_DOBNull() As Boolean
            Return Me.IsNull(Me.tabletblAlias.Alias_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlias_DOBNull()
            Me(Me.tabletblAlias.Alias_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlias_SSNNull() As Boolean
            Return Me.IsNull(Me.tabletblAlias.Alias_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlias_SSNNull()
            Me(Me.tabletblAlias.Alias_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblAlias.Main_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_IDNull()
            Me(Me.tabletblAlias.Main_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblFlagsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblFlags As tblFlagsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFlags = CType(Me.Table,tblFlagsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags_ID() As String
            Get
                Return CType(Me(Me.tabletblFlags.Flags_IDColumn),String)
            End Get
            Set
                Me(Me.tabletblFlags.Flags_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags_Flag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFlags.Flags_FlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flags_Flag' in table 'tblFlags' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFlags.Flags_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFlags.Main_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_ID' in table 'tblFlags' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFlags.Main_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainRow() As tblMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMaintblFlags")),tblMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMaintblFlags"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlags_FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblFlags.Flags_FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlags_FlagNull()
            Me(Me.tabletblFlags.Flags_FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblFlags.Main_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_IDNull()
            Me(Me.tabletblFlags.Main_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNumTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNumTypes As tblNumTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNumTypes = CType(Me.Table,tblNumTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTypes_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNumTypes.NumTypes_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNumTypes.NumTypes_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTypes_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNumTypes.NumTypes_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTypes_Type' in table 'tblNumTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNumTypes.NumTypes_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTypes_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblNumTypes.NumTypes_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTypes_TypeNull()
            Me(Me.tabletblNumTypes.NumTypes_TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblVarNumsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblVarNums As tblVarNumsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVarNums = CType(Me.Table,tblVarNumsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VarNums_ID() As String
            Get
                Return CType(Me(Me.tabletblVarNums.VarNums_IDColumn),String)
            End Get
            Set
                Me(Me.tabletblVarNums.VarNums_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VarNums_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVarNums.VarNums_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VarNums_Number' in table 'tblVarNums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVarNums.VarNums_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VarNums_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVarNums.VarNums_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VarNums_Type' in table 'tblVarNums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVarNums.VarNums_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVarNums.Main_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_ID' in table 'tblVarNums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVarNums.Main_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainRow() As tblMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMaintblVarNums")),tblMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMaintblVarNums"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVarNums_NumberNull() As Boolean
            Return Me.IsNull(Me.tabletblVarNums.VarNums_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVarNums_NumberNull()
            Me(Me.tabletblVarNums.VarNums_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVarNums_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblVarNums.VarNums_TypeColumn)
        End Function
        
    End Class
    
End Class
