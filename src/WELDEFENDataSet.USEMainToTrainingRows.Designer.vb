Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class USEMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_UnCompTimeNull()
            Me(Me.tableUSEMain.USE_UnCompTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_NarrativeNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_NarrativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_NarrativeNull()
            Me(Me.tableUSEMain.USE_NarrativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_ActPresentNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_ActPresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_ActPresentNull()
            Me(Me.tableUSEMain.USE_ActPresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IsNewNull()
            Me(Me.tableUSEMain.USE_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_StampNull() As Boolean
            Return Me.IsNull(Me.tableUSEMain.USE_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_StampNull()
            Me(Me.tableUSEMain.USE_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetsuspectsRows() As suspectsRow()
            If (Me.Table.ChildRelations("usagesuspects") Is Nothing) Then
                Return New suspectsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("usagesuspects")),suspectsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetusageactsRows() As usageactsRow()
            If (Me.Table.ChildRelations("usageusageacts") Is Nothing) Then
                Return New usageactsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("usageusageacts")),usageactsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetvehiclesRows() As vehiclesRow()
            If (Me.Table.ChildRelations("usagevehicles") Is Nothing) Then
                Return New vehiclesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("usagevehicles")),vehiclesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class aggressactsRow
        Inherits Global.System.Data.DataRow
        
        Private tableaggressacts As aggressactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaggressacts = CType(Me.Table,aggressactsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aggressionaction() As String
            Get
                Return CType(Me(Me.tableaggressacts.aggressionactionColumn),String)
            End Get
            Set
                Me(Me.tableaggressacts.aggressionactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgActs_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableaggressacts.AgActs_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgActs_IsNew' in table 'aggressacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaggressacts.AgActs_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgActs_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableaggressacts.AgActs_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgActs_Stamp' in table 'aggressacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaggressacts.AgActs_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgActs_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableaggressacts.AgActs_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgActs_IsNewNull()
            Me(Me.tableaggressacts.AgActs_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgActs_StampNull() As Boolean
            Return Me.IsNull(Me.tableaggressacts.AgActs_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgActs_StampNull()
            Me(Me.tableaggressacts.AgActs_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class trainingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletraining As trainingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletraining = CType(Me.Table,trainingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_ID() As String
            Get
                Return CType(Me(Me.tabletraining.TNG_IDColumn),String)
            End Get
            Set
                Me(Me.tabletraining.TNG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Date' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Start() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_StartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Start' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Finish() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_FinishColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Finish' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_TotalTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_TotalTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_TotalTime' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_TotalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Handler' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_K9' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Location' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_City() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_City' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_District() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_District' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Summary() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_SummaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Summary' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_SummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_HandlerComments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_HandlerCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_HandlerComments' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_HandlerCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Count' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_TeamType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_TeamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_TeamType' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_TeamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_StartMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_StartMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_StartMiles' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_StartMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_EndMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_EndMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_EndMiles' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_EndMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_TotalMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_TotalMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_TotalMiles' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_TotalMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_GroundCond() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_GroundCondColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_GroundCond' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_GroundCondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Weather1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_Weather1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Weather1' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_Weather1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Weather2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_Weather2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Weather2' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_Weather2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Temp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_TempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Temp' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_WindDir() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_WindDirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_WindDir' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_WindDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_DutyStat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_DutyStatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_DutyStat' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_DutyStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_HandlerTraining() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_HandlerTrainingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_HandlerTraining' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_HandlerTrainingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Type' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_TeamID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_TeamIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_TeamID' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_TeamIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_CompTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_CompTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_CompTime' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_CompTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_NonComp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_NonCompColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_NonComp' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_NonCompColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_ClassName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_ClassName' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Classinfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_ClassinfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Classinfo' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_ClassinfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_ClassToResume() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_ClassToResumeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_ClassToResume' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_ClassToResumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_AgyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_AgyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_AgyNumber' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_AgyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_ActPresent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_ActPresentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_ActPresent' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_ActPresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_IsNew' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletraining.TNG_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Stamp' in table 'training' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletraining.TNG_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_DateNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_DateNull()
            Me(Me.tabletraining.TNG_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_StartNull() As Boolean
            Return Me.IsNull(Me.tabletraining.TNG_StartColumn)
        End Function
        
    End Class
    
End Class
