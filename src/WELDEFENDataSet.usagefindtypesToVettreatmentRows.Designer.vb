Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class usagefindtypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseFindType_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableusagefindtypes.UseFindType_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseFindType_Stamp' in table 'usagefindtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusagefindtypes.UseFindType_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseFindType_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableusagefindtypes.UseFindType_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseFindType_IsNewNull()
            Me(Me.tableusagefindtypes.UseFindType_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseFindType_StampNull() As Boolean
            Return Me.IsNull(Me.tableusagefindtypes.UseFindType_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseFindType_StampNull()
            Me(Me.tableusagefindtypes.UseFindType_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class usagetypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableusagetypes As usagetypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusagetypes = CType(Me.Table,usagetypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseType_Type() As String
            Get
                Return CType(Me(Me.tableusagetypes.UseType_TypeColumn),String)
            End Get
            Set
                Me(Me.tableusagetypes.UseType_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseType_Expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableusagetypes.UseType_ExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseType_Expl' in table 'usagetypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusagetypes.UseType_ExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseType_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableusagetypes.UseType_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseType_IsNew' in table 'usagetypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusagetypes.UseType_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseType_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableusagetypes.UseType_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseType_Stamp' in table 'usagetypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusagetypes.UseType_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseType_ExplNull() As Boolean
            Return Me.IsNull(Me.tableusagetypes.UseType_ExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseType_ExplNull()
            Me(Me.tableusagetypes.UseType_ExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseType_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableusagetypes.UseType_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseType_IsNewNull()
            Me(Me.tableusagetypes.UseType_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseType_StampNull() As Boolean
            Return Me.IsNull(Me.tableusagetypes.UseType_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseType_StampNull()
            Me(Me.tableusagetypes.UseType_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vehiclesRow
        Inherits Global.System.Data.DataRow
        
        Private tablevehicles As vehiclesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevehicles = CType(Me.Table,vehiclesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_ID() As String
            Get
                Return CType(Me(Me.tablevehicles.VEH_IDColumn),String)
            End Get
            Set
                Me(Me.tablevehicles.VEH_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.USE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ID' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.USE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Owner() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_OwnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Owner' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_OwnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_OtherOperator() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_OtherOperatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_OtherOperator' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_OtherOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICnum() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_LICnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICnum' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_LICnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICstate() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_LICstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICstate' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_LICstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICyear() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_LICyearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICyear' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_LICyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICtype() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_LICtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICtype' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_LICtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Year() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Year' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Make() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_MakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Make' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_MakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Model() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Model' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Style() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_StyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Style' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_StyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_VIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_VINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_VIN' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_VINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Color1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_Color1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Color1' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_Color1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Color2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_Color2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Color2' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_Color2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_HasParent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_HasParentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_HasParent' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_HasParentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_IsNew' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevehicles.VEH_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Stamp' in table 'vehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevehicles.VEH_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USEMainRow() As USEMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("usagevehicles")),USEMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("usagevehicles"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IDNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.USE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IDNull()
            Me(Me.tablevehicles.USE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_OwnerNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_OwnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_OwnerNull()
            Me(Me.tablevehicles.VEH_OwnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_OtherOperatorNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_OtherOperatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_OtherOperatorNull()
            Me(Me.tablevehicles.VEH_OtherOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICnumNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_LICnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICnumNull()
            Me(Me.tablevehicles.VEH_LICnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICstateNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_LICstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICstateNull()
            Me(Me.tablevehicles.VEH_LICstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICyearNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_LICyearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICyearNull()
            Me(Me.tablevehicles.VEH_LICyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICtypeNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_LICtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICtypeNull()
            Me(Me.tablevehicles.VEH_LICtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_YearNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_YearNull()
            Me(Me.tablevehicles.VEH_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_MakeNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_MakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_MakeNull()
            Me(Me.tablevehicles.VEH_MakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_ModelNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_ModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_ModelNull()
            Me(Me.tablevehicles.VEH_ModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_StyleNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_StyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_StyleNull()
            Me(Me.tablevehicles.VEH_StyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_VINNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_VINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_VINNull()
            Me(Me.tablevehicles.VEH_VINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_Color1Null() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_Color1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_Color1Null()
            Me(Me.tablevehicles.VEH_Color1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_Color2Null() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_Color2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_Color2Null()
            Me(Me.tablevehicles.VEH_Color2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_HasParentNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_HasParentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_HasParentNull()
            Me(Me.tablevehicles.VEH_HasParentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_IsNewNull()
            Me(Me.tablevehicles.VEH_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_StampNull() As Boolean
            Return Me.IsNull(Me.tablevehicles.VEH_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_StampNull()
            Me(Me.tablevehicles.VEH_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vettreatmentRow
        Inherits Global.System.Data.DataRow
        
        Private tablevettreatment As vettreatmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevettreatment = CType(Me.Table,vettreatmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_ID() As String
            Get
                Return CType(Me(Me.tablevettreatment.VetRecord_IDColumn),String)
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_K9' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_Date' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_Type' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_Meds() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_MedsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_Meds' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_MedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_ExpRecExists() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_ExpRecExistsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_ExpRecExists' in table 'vettreatment' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_ExpRecExistsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
