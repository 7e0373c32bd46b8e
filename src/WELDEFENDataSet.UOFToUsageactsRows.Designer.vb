Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class UOFRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_RptDateNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_RptDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_RptDateNull()
            Me(Me.tableUOF.UOF_RptDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_OccDateNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_OccDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_OccDateNull()
            Me(Me.tableUOF.UOF_OccDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_OccTimeNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_OccTimeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_OccTimeNull()
            Me(Me.tableUOF.UOF_OccTimeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_LocNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_LocColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_LocNull()
            Me(Me.tableUOF.UOF_LocColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_CaseIDNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_CaseIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_CaseIDNull()
            Me(Me.tableUOF.UOF_CaseIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ImmSupNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ImmSupColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ImmSupNull()
            Me(Me.tableUOF.UOF_ImmSupColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjectNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjectNull()
            Me(Me.tableUOF.UOF_SubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjDOBNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjDOBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjDOBNull()
            Me(Me.tableUOF.UOF_SubjDOBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjAgeNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjAgeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjAgeNull()
            Me(Me.tableUOF.UOF_SubjAgeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjSocNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjSocColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjSocNull()
            Me(Me.tableUOF.UOF_SubjSocColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjAddressNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjAddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjAddressNull()
            Me(Me.tableUOF.UOF_SubjAddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjCityNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjCityNull()
            Me(Me.tableUOF.UOF_SubjCityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjStateNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjStateNull()
            Me(Me.tableUOF.UOF_SubjStateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjZipNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjZipNull()
            Me(Me.tableUOF.UOF_SubjZipColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjPhoneNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjPhoneNull()
            Me(Me.tableUOF.UOF_SubjPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjGenderNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjGenderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjGenderNull()
            Me(Me.tableUOF.UOF_SubjGenderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_VisInjuryNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_VisInjuryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_VisInjuryNull()
            Me(Me.tableUOF.UOF_VisInjuryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ExaminedNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ExaminedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ExaminedNull()
            Me(Me.tableUOF.UOF_ExaminedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ReqTreatmentNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ReqTreatmentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ReqTreatmentNull()
            Me(Me.tableUOF.UOF_ReqTreatmentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_TreatmentExplNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_TreatmentExplColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_TreatmentExplNull()
            Me(Me.tableUOF.UOF_TreatmentExplColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_PhysicianNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_PhysicianColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_PhysicianNull()
            Me(Me.tableUOF.UOF_PhysicianColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ExamLocNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ExamLocColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ExamLocNull()
            Me(Me.tableUOF.UOF_ExamLocColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ExamTimeNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ExamTimeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ExamTimeNull()
            Me(Me.tableUOF.UOF_ExamTimeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_SubjActionsNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_SubjActionsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_SubjActionsNull()
            Me(Me.tableUOF.UOF_SubjActionsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ApprOffLeashNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ApprOffLeashColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ApprOffLeashNull()
            Me(Me.tableUOF.UOF_ApprOffLeashColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ContOnLeashNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ContOnLeashColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ContOnLeashNull()
            Me(Me.tableUOF.UOF_ContOnLeashColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_VerbalGivenNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_VerbalGivenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_VerbalGivenNull()
            Me(Me.tableUOF.UOF_VerbalGivenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ReasonNoVerbalNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ReasonNoVerbalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ReasonNoVerbalNull()
            Me(Me.tableUOF.UOF_ReasonNoVerbalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_NumOfBitesNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_NumOfBitesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_NumOfBitesNull()
            Me(Me.tableUOF.UOF_NumOfBitesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_K9ObeyedNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_K9ObeyedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_K9ObeyedNull()
            Me(Me.tableUOF.UOF_K9ObeyedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_K9AssaultedNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_K9AssaultedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_K9AssaultedNull()
            Me(Me.tableUOF.UOF_K9AssaultedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_K9InjuredNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_K9InjuredColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_K9InjuredNull()
            Me(Me.tableUOF.UOF_K9InjuredColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_K9InjuriesNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_K9InjuriesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_K9InjuriesNull()
            Me(Me.tableUOF.UOF_K9InjuriesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_K9TreatCostNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_K9TreatCostColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_K9TreatCostNull()
            Me(Me.tableUOF.UOF_K9TreatCostColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_NarrativeNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_NarrativeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_NarrativeNull()
            Me(Me.tableUOF.UOF_NarrativeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_K9Null() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_K9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_K9Null()
            Me(Me.tableUOF.UOF_K9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_HandlerNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_HandlerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_HandlerNull()
            Me(Me.tableUOF.UOF_HandlerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_BadgeNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_BadgeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_BadgeNull()
            Me(Me.tableUOF.UOF_BadgeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_ReviewByNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_ReviewByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_ReviewByNull()
            Me(Me.tableUOF.UOF_ReviewByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_RevDateNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_RevDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_RevDateNull()
            Me(Me.tableUOF.UOF_RevDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_VetNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_VetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_VetNull()
            Me(Me.tableUOF.UOF_VetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_WaiveTreatmentNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_WaiveTreatmentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_WaiveTreatmentNull()
            Me(Me.tableUOF.UOF_WaiveTreatmentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUSE_IDNull() As Boolean
            Return Me.IsNull(Me.tableUOF.USE_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUSE_IDNull()
            Me(Me.tableUOF.USE_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_IsNewColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_IsNewNull()
            Me(Me.tableUOF.UOF_IsNewColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_StampNull() As Boolean
            Return Me.IsNull(Me.tableUOF.UOF_StampColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_StampNull()
            Me(Me.tableUOF.UOF_StampColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetUOFofficersRows() As UOFofficersRow()
            If (Me.Table.ChildRelations("UOFUOFofficers") Is Nothing) Then
                Return New UOFofficersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("UOFUOFofficers")), UOFofficersRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class UOFofficersRow
        Inherits Global.System.Data.DataRow

        Private tableUOFofficers As UOFofficersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUOFofficers = CType(Me.Table, UOFofficersDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOFoff_ID() As String
            Get
                Return CType(Me(Me.tableUOFofficers.UOFoff_IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableUOFofficers.UOFoff_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOFoff_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableUOFofficers.UOFoff_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOFoff_Name' in table 'UOFofficers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableUOFofficers.UOFoff_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOF_ID() As String
            Get
                Try
                    Return CType(Me(Me.tableUOFofficers.UOF_IDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_ID' in table 'UOFofficers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableUOFofficers.UOF_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOFoff_HasParent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableUOFofficers.UOFoff_HasParentColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOFoff_HasParent' in table 'UOFofficers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableUOFofficers.UOFoff_HasParentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOFoff_IsNew() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableUOFofficers.UOFoff_IsNewColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOFoff_IsNew' in table 'UOFofficers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableUOFofficers.UOFoff_IsNewColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOFoff_Stamp() As Date
            Get
                Try
                    Return CType(Me(Me.tableUOFofficers.UOFoff_StampColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOFoff_Stamp' in table 'UOFofficers' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableUOFofficers.UOFoff_StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOFRow() As UOFRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("UOFUOFofficers")), UOFRow)
            End Get
            Set(ByVal value As UOFRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("UOFUOFofficers"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOFoff_NameNull() As Boolean
            Return Me.IsNull(Me.tableUOFofficers.UOFoff_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOFoff_NameNull()
            Me(Me.tableUOFofficers.UOFoff_NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOF_IDNull() As Boolean
            Return Me.IsNull(Me.tableUOFofficers.UOF_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOF_IDNull()
            Me(Me.tableUOFofficers.UOF_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOFoff_HasParentNull() As Boolean
            Return Me.IsNull(Me.tableUOFofficers.UOFoff_HasParentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOFoff_HasParentNull()
            Me(Me.tableUOFofficers.UOFoff_HasParentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOFoff_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableUOFofficers.UOFoff_IsNewColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOFoff_IsNewNull()
            Me(Me.tableUOFofficers.UOFoff_IsNewColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUOFoff_StampNull() As Boolean
            Return Me.IsNull(Me.tableUOFofficers.UOFoff_StampColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUOFoff_StampNull()
            Me(Me.tableUOFofficers.UOFoff_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class usageactsRow
        Inherits Global.System.Data.DataRow

        Private tableusageacts As usageactsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusageacts = CType(Me.Table, usageactsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UseAct_ID() As String
            Get
                Return CType(Me(Me.tableusageacts.UseAct_IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableusageacts.UseAct_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property USE_ID() As String
            Get
                Try
                    Return CType(Me(Me.tableusageacts.USE_IDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ID' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableusageacts.USE_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UseAct_Type() As String
            Get
                Try
                    Return CType(Me(Me.tableusageacts.UseAct_TypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Type' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableusageacts.UseAct_TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UseAct_Notes() As String
            Get
                Try
                    Return CType(Me(Me.tableusageacts.UseAct_NotesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Notes' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableusageacts.UseAct_NotesColumn) = value
            End Set
        End Property

    End Class

End Class
