Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UOFRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_OccDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_OccDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_OccDate' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_OccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_OccTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_OccTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_OccTime' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_OccTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_LocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Loc' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_LocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_CaseID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_CaseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_CaseID' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_CaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ImmSup() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ImmSupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ImmSup' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ImmSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Subject' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjDOB' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjAge' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjSoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjSocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjSoc' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjSocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjAddress' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjCity' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjState() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjState' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjZip' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjPhone' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjGender' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_VisInjury() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_VisInjuryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_VisInjury' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_VisInjuryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Examined() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ExaminedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Examined' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ExaminedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ReqTreatment() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ReqTreatmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ReqTreatment' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ReqTreatmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_TreatmentExpl() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_TreatmentExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_TreatmentExpl' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_TreatmentExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Physician() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_PhysicianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Physician' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_PhysicianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ExamLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ExamLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ExamLoc' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ExamLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ExamTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ExamTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ExamTime' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ExamTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_SubjActions() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_SubjActionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_SubjActions' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_SubjActionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ApprOffLeash() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ApprOffLeashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ApprOffLeash' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ApprOffLeashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ContOnLeash() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ContOnLeashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ContOnLeash' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ContOnLeashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_VerbalGiven() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_VerbalGivenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_VerbalGiven' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_VerbalGivenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ReasonNoVerbal() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ReasonNoVerbalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ReasonNoVerbal' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ReasonNoVerbalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_NumOfBites() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_NumOfBitesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_NumOfBites' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_NumOfBitesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Obeyed() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_K9ObeyedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Obeyed' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_K9ObeyedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Assaulted() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_K9AssaultedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Assaulted' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_K9AssaultedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Injured() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_K9InjuredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Injured' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_K9InjuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9Injuries() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_K9InjuriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9Injuries' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_K9InjuriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9TreatCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_K9TreatCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9TreatCost' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_K9TreatCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Narrative() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_NarrativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Narrative' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_NarrativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_K9' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Handler' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Badge() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_BadgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Badge' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_BadgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ReviewBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_ReviewByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ReviewBy' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_ReviewByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_RevDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_RevDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_RevDate' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Vet() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_VetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Vet' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_VetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_WaiveTreatment() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_WaiveTreatmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_WaiveTreatment' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_WaiveTreatmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.USE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ID' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.USE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_IsNew' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Stamp' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOF_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOF_TypeNull()
            Me(Me.tableUOF.UOF_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
