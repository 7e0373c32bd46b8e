Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LogCiteTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_Start() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_StartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Start' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_End() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_EndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_End' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_EndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_User() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_User' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_EntryType() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_EntryTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_EntryType' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_EntryTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_Entry() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_EntryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Entry' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_EntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Stamp' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Location' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_TngExists() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_TngExistsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_TngExists' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_TngExistsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_UseExists() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_UseExistsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_UseExists' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_UseExistsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Reference' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_TngNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_TngNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_TngNum' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_TngNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_UseNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_UseNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_UseNum' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_UseNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_VetNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_VetNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_VetNum' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_VetNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_IsNew' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Log_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_ID' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Log_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Number' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_Charge() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_ChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Charge' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Type' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Name' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_IdentNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_IdentNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_IdentNum' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_IdentNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Date' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Stamp' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cite_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLogCiteTable.Cite_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_IsNew' in table 'LogCiteTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLogCiteTable.Cite_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableLogCiteTable.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_StartNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_StartNull()
            Me(Me.tableLogCiteTable.Log_StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_EndNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_EndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_EndNull()
            Me(Me.tableLogCiteTable.Log_EndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_UserNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_UserNull()
            Me(Me.tableLogCiteTable.Log_UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_EntryTypeNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_EntryTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_EntryTypeNull()
            Me(Me.tableLogCiteTable.Log_EntryTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_EntryNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_EntryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_EntryNull()
            Me(Me.tableLogCiteTable.Log_EntryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_StampNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_StampNull()
            Me(Me.tableLogCiteTable.Log_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_LocationNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_LocationNull()
            Me(Me.tableLogCiteTable.Log_LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_TngExistsNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_TngExistsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_TngExistsNull()
            Me(Me.tableLogCiteTable.Log_TngExistsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_UseExistsNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_UseExistsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_UseExistsNull()
            Me(Me.tableLogCiteTable.Log_UseExistsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_ReferenceNull()
            Me(Me.tableLogCiteTable.Log_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_TngNumNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_TngNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_TngNumNull()
            Me(Me.tableLogCiteTable.Log_TngNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_UseNumNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_UseNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_UseNumNull()
            Me(Me.tableLogCiteTable.Log_UseNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_VetNumNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_VetNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_VetNumNull()
            Me(Me.tableLogCiteTable.Log_VetNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_IsNewNull()
            Me(Me.tableLogCiteTable.Log_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr2Null()
            Me(Me.tableLogCiteTable.Expr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_IDNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Log_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_IDNull()
            Me(Me.tableLogCiteTable.Log_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_NumberNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_NumberNull()
            Me(Me.tableLogCiteTable.Cite_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_ChargeNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_ChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_ChargeNull()
            Me(Me.tableLogCiteTable.Cite_ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_TypeNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_TypeNull()
            Me(Me.tableLogCiteTable.Cite_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_NameNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_NameNull()
            Me(Me.tableLogCiteTable.Cite_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_IdentNumNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_IdentNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_IdentNumNull()
            Me(Me.tableLogCiteTable.Cite_IdentNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_DateNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_DateNull()
            Me(Me.tableLogCiteTable.Cite_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_StampNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_StampNull()
            Me(Me.tableLogCiteTable.Cite_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCite_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableLogCiteTable.Cite_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCite_IsNewNull()
            Me(Me.tableLogCiteTable.Cite_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsageReportDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableUsageReportData As UsageReportDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUsageReportData = CType(Me.Table,UsageReportDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ID' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_AgyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_AgyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_AgyNum' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_AgyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Date' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_LocAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.USE_LocAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_LocAddress' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.USE_LocAddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
