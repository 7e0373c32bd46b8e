Option Strict Off
Option Explicit On

Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblACCTYPERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCTYPE_TypeNull()
            Me(Me.tabletblACCTYPE.ACCTYPE_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCTYPE_ExplNull() As Boolean
            Return Me.IsNull(Me.tabletblACCTYPE.ACCTYPE_ExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCTYPE_ExplNull()
            Me(Me.tabletblACCTYPE.ACCTYPE_ExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCTYPE_1Null() As Boolean
            Return Me.IsNull(Me.tabletblACCTYPE.ACCTYPE_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCTYPE_1Null()
            Me(Me.tabletblACCTYPE.ACCTYPE_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCTYPE_2Null() As Boolean
            Return Me.IsNull(Me.tabletblACCTYPE.ACCTYPE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCTYPE_2Null()
            Me(Me.tabletblACCTYPE.ACCTYPE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCTYPE_3Null() As Boolean
            Return Me.IsNull(Me.tabletblACCTYPE.ACCTYPE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCTYPE_3Null()
            Me(Me.tabletblACCTYPE.ACCTYPE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblACCOUNTRows() As tblACCOUNTRow()
            If (Me.Table.ChildRelations("tblACCTYPEtblACCOUNT") Is Nothing) Then
                Return New tblACCOUNTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblACCTYPEtblACCOUNT")),tblACCOUNTRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMaintLogRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMaintLog As tblMaintLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMaintLog = CType(Me.Table,tblMaintLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Assignee() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_AssigneeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Assignee' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_AssigneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Date' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_UserID' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.TYPE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_ID' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.TYPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_SubType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_SubTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_SubType' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_SubTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Mileage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_MileageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Mileage' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_MileageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Cost' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Gallons() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_GallonsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Gallons' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_GallonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_MPG() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_MPGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_MPG' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_MPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Comment' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_PoTicketNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_PoTicketNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_PoTicketNum' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_PoTicketNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Miles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_MilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Miles' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_MilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_RecType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_RecTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_RecType' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_RecTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.ACCOUNT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_ID' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.ACCOUNT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_TransType' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Payee() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_PayeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Payee' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_PayeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_Deductable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintLog.LOG_DeductableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOG_Deductable' in table 'tblMaintLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_DeductableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOG_ID() As String
            Get
                Return CType(Me(Me.tabletblMaintLog.LOG_IDColumn),String)
            End Get
            Set
                Me(Me.tabletblMaintLog.LOG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_AssigneeNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_AssigneeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_AssigneeNull()
            Me(Me.tabletblMaintLog.LOG_AssigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_DateNull()
            Me(Me.tabletblMaintLog.LOG_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_UserIDNull()
            Me(Me.tabletblMaintLog.LOG_UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.TYPE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_IDNull()
            Me(Me.tabletblMaintLog.TYPE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_SubTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_SubTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_SubTypeNull()
            Me(Me.tabletblMaintLog.LOG_SubTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_MileageNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_MileageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_MileageNull()
            Me(Me.tabletblMaintLog.LOG_MileageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_CostNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_CostNull()
            Me(Me.tabletblMaintLog.LOG_CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_GallonsNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_GallonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_GallonsNull()
            Me(Me.tabletblMaintLog.LOG_GallonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_MPGNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_MPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_MPGNull()
            Me(Me.tabletblMaintLog.LOG_MPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_CommentNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_CommentNull()
            Me(Me.tabletblMaintLog.LOG_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_PoTicketNumNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_PoTicketNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_PoTicketNumNull()
            Me(Me.tabletblMaintLog.LOG_PoTicketNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_MilesNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_MilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_MilesNull()
            Me(Me.tabletblMaintLog.LOG_MilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_RecTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_RecTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_RecTypeNull()
            Me(Me.tabletblMaintLog.LOG_RecTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.ACCOUNT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_IDNull()
            Me(Me.tabletblMaintLog.ACCOUNT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_TransTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_TransTypeNull()
            Me(Me.tabletblMaintLog.LOG_TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_PayeeNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_PayeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_PayeeNull()
            Me(Me.tabletblMaintLog.LOG_PayeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOG_DeductableNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintLog.LOG_DeductableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOG_DeductableNull()
            Me(Me.tabletblMaintLog.LOG_DeductableColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMaintRemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMaintRem As tblMaintRemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMaintRem = CType(Me.Table,tblMaintRemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaintRem_ID() As Integer
            Get
                Return CType(Me(Me.tabletblMaintRem.MaintRem_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMaintRem.MaintRem_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaintRem_Vehicle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintRem.MaintRem_VehicleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaintRem_Vehicle' in table 'tblMaintRem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintRem.MaintRem_VehicleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaintRem_Miles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintRem.MaintRem_MilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaintRem_Miles' in table 'tblMaintRem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintRem.MaintRem_MilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaintRem_TypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintRem.MaintRem_TypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaintRem_TypeID' in table 'tblMaintRem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintRem.MaintRem_TypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintTypesRow() As tblMaintTypesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{B14B1386-971B-4F66-8D62-5153EDBB36D5}")),tblMaintTypesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{B14B1386-971B-4F66-8D62-5153EDBB36D5}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaintRem_VehicleNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintRem.MaintRem_VehicleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaintRem_VehicleNull()
            Me(Me.tabletblMaintRem.MaintRem_VehicleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaintRem_MilesNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintRem.MaintRem_MilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaintRem_MilesNull()
            Me(Me.tabletblMaintRem.MaintRem_MilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaintRem_TypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintRem.MaintRem_TypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaintRem_TypeIDNull()
            Me(Me.tabletblMaintRem.MaintRem_TypeIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblMaintTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMaintTypes As tblMaintTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMaintTypes = CType(Me.Table,tblMaintTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaintTypes_ID() As Integer
            Get
                Return CType(Me(Me.tabletblMaintTypes.MaintTypes_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMaintTypes.MaintTypes_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaintTypes_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintTypes.MaintTypes_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaintTypes_Type' in table 'tblMaintTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintTypes.MaintTypes_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaintTypes_Default() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintTypes.MaintTypes_DefaultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaintTypes_Default' in table 'tblMaintTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintTypes.MaintTypes_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaintTypes_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintTypes.MaintTypes_TypeColumn)
        End Function
        
    End Class
    
End Class
