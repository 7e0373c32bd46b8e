Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UOFreportRow
        Inherits Global.System.Data.DataRow
        
        Private tableUOFreport As UOFreportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Vet() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_VetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Vet' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_VetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_WaiveTreatment() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_WaiveTreatmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_WaiveTreatment' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_WaiveTreatmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.USE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ID' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.USE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOFoff_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOFoff_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOFoff_ID' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOFoff_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOFoff_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOFoff_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOFoff_Name' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOFoff_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_IDNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_IDNull()
            Me(Me.tableUOFreport.UOF_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_TypeNull()
            Me(Me.tableUOFreport.UOF_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_RptDateNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_RptDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_RptDateNull()
            Me(Me.tableUOFreport.UOF_RptDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_OccDateNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_OccDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_OccDateNull()
            Me(Me.tableUOFreport.UOF_OccDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_OccTimeNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_OccTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_OccTimeNull()
            Me(Me.tableUOFreport.UOF_OccTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_LocNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_LocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_LocNull()
            Me(Me.tableUOFreport.UOF_LocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_CaseIDNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_CaseIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_CaseIDNull()
            Me(Me.tableUOFreport.UOF_CaseIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ImmSupNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ImmSupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ImmSupNull()
            Me(Me.tableUOFreport.UOF_ImmSupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjectNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjectNull()
            Me(Me.tableUOFreport.UOF_SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjDOBNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjDOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjDOBNull()
            Me(Me.tableUOFreport.UOF_SubjDOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjAgeNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjAgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjAgeNull()
            Me(Me.tableUOFreport.UOF_SubjAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjSocNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjSocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjSocNull()
            Me(Me.tableUOFreport.UOF_SubjSocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjAddressNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjAddressNull()
            Me(Me.tableUOFreport.UOF_SubjAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjCityNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjCityNull()
            Me(Me.tableUOFreport.UOF_SubjCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjStateNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjStateNull()
            Me(Me.tableUOFreport.UOF_SubjStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjZipNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjZipNull()
            Me(Me.tableUOFreport.UOF_SubjZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjPhoneNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjPhoneNull()
            Me(Me.tableUOFreport.UOF_SubjPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjGenderNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjGenderNull()
            Me(Me.tableUOFreport.UOF_SubjGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_VisInjuryNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_VisInjuryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_VisInjuryNull()
            Me(Me.tableUOFreport.UOF_VisInjuryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ExaminedNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ExaminedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ExaminedNull()
            Me(Me.tableUOFreport.UOF_ExaminedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ReqTreatmentNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ReqTreatmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ReqTreatmentNull()
            Me(Me.tableUOFreport.UOF_ReqTreatmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_TreatmentExplNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_TreatmentExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_TreatmentExplNull()
            Me(Me.tableUOFreport.UOF_TreatmentExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_PhysicianNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_PhysicianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_PhysicianNull()
            Me(Me.tableUOFreport.UOF_PhysicianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ExamLocNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ExamLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ExamLocNull()
            Me(Me.tableUOFreport.UOF_ExamLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ExamTimeNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ExamTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ExamTimeNull()
            Me(Me.tableUOFreport.UOF_ExamTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_SubjActionsNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_SubjActionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_SubjActionsNull()
            Me(Me.tableUOFreport.UOF_SubjActionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ApprOffLeashNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ApprOffLeashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ApprOffLeashNull()
            Me(Me.tableUOFreport.UOF_ApprOffLeashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ContOnLeashNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ContOnLeashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ContOnLeashNull()
            Me(Me.tableUOFreport.UOF_ContOnLeashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_VerbalGivenNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_VerbalGivenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_VerbalGivenNull()
            Me(Me.tableUOFreport.UOF_VerbalGivenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ReasonNoVerbalNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ReasonNoVerbalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ReasonNoVerbalNull()
            Me(Me.tableUOFreport.UOF_ReasonNoVerbalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_NumOfBitesNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_NumOfBitesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_NumOfBitesNull()
            Me(Me.tableUOFreport.UOF_NumOfBitesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_K9ObeyedNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_K9ObeyedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_K9ObeyedNull()
            Me(Me.tableUOFreport.UOF_K9ObeyedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_K9AssaultedNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_K9AssaultedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_K9AssaultedNull()
            Me(Me.tableUOFreport.UOF_K9AssaultedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_K9InjuredNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_K9InjuredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_K9InjuredNull()
            Me(Me.tableUOFreport.UOF_K9InjuredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_K9InjuriesNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_K9InjuriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_K9InjuriesNull()
            Me(Me.tableUOFreport.UOF_K9InjuriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_K9TreatCostNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_K9TreatCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_K9TreatCostNull()
            Me(Me.tableUOFreport.UOF_K9TreatCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_NarrativeNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_NarrativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_NarrativeNull()
            Me(Me.tableUOFreport.UOF_NarrativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_K9Null() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_K9Null()
            Me(Me.tableUOFreport.UOF_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_HandlerNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_HandlerNull()
            Me(Me.tableUOFreport.UOF_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_BadgeNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_BadgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_BadgeNull()
            Me(Me.tableUOFreport.UOF_BadgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_ReviewByNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_ReviewByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_ReviewByNull()
            Me(Me.tableUOFreport.UOF_ReviewByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_RevDateNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_RevDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_RevDateNull()
            Me(Me.tableUOFreport.UOF_RevDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_VetNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_VetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_VetNull()
            Me(Me.tableUOFreport.UOF_VetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_WaiveTreatmentNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOF_WaiveTreatmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_WaiveTreatmentNull()
            Me(Me.tableUOFreport.UOF_WaiveTreatmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IDNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.USE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IDNull()
            Me(Me.tableUOFreport.USE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOFoff_IDNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOFoff_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOFoff_IDNull()
            Me(Me.tableUOFreport.UOFoff_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOFoff_NameNull() As Boolean
            Return Me.IsNull(Me.tableUOFreport.UOFoff_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOFoff_NameNull()
            Me(Me.tableUOFreport.UOFoff_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableUOFreport.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableUOFreport.Expr1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsageActsRow
        Inherits Global.System.Data.DataRow
        
        Private tableUsageActs As UsageActsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUsageActs = CType(Me.Table,UsageActsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.USE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ID' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.USE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_AgyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.USE_AgyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_AgyNum' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.USE_AgyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.USE_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Date' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.USE_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_LocAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.USE_LocAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_LocAddress' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.USE_LocAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_LocCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.USE_LocCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_LocCity' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.USE_LocCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_District() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageActs.USE_DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_District' in table 'UsageActs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageActs.USE_DistrictColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
