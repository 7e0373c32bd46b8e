Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NameTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_RaceNull()
            Me(Me.tableNameTable.Main_RaceColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UOFreportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUOFreport = CType(Me.Table,UOFreportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ID' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Type' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_RptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_RptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_RptDate' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_RptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_OccDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_OccDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_OccDate' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_OccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_OccTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_OccTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_OccTime' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_OccTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_LocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Loc' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_LocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_CaseID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_CaseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_CaseID' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_CaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ImmSup() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ImmSupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ImmSup' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ImmSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Subject' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjDOB' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjAge' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjSoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjSocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjSoc' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjSocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjAddress' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjCity' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjState() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjState' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjZip' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjPhone' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjGender' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_VisInjury() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_VisInjuryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_VisInjury' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_VisInjuryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Examined() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ExaminedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Examined' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ExaminedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ReqTreatment() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ReqTreatmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ReqTreatment' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ReqTreatmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_TreatmentExpl() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_TreatmentExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_TreatmentExpl' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_TreatmentExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Physician() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_PhysicianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Physician' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_PhysicianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ExamLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ExamLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ExamLoc' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ExamLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ExamTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ExamTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ExamTime' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ExamTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjActions() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_SubjActionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjActions' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_SubjActionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ApprOffLeash() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ApprOffLeashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ApprOffLeash' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ApprOffLeashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ContOnLeash() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ContOnLeashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ContOnLeash' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ContOnLeashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_VerbalGiven() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_VerbalGivenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_VerbalGiven' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_VerbalGivenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ReasonNoVerbal() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ReasonNoVerbalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ReasonNoVerbal' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ReasonNoVerbalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_NumOfBites() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_NumOfBitesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_NumOfBites' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_NumOfBitesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Obeyed() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_K9ObeyedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Obeyed' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_K9ObeyedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Assaulted() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_K9AssaultedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Assaulted' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_K9AssaultedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Injured() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_K9InjuredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Injured' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_K9InjuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Injuries() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_K9InjuriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Injuries' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_K9InjuriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9TreatCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_K9TreatCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9TreatCost' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_K9TreatCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Narrative() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_NarrativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Narrative' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_NarrativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Handler' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Badge() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_BadgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Badge' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_BadgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ReviewBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_ReviewByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ReviewBy' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_ReviewByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_RevDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOFreport.UOF_RevDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_RevDate' in table 'UOFreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOFreport.UOF_RevDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
