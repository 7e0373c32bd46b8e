Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vettreatmentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_Notes' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_Instr() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_InstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_Instr' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_InstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_ExpenseId() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_ExpenseIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_ExpenseId' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_ExpenseIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_Handler' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_NextVisit() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_NextVisitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_NextVisit' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_NextVisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetRecord_Vet() As String
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.VetRecord_VetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetRecord_Vet' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.VetRecord_VetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vet_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.Vet_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vet_IsNew' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.Vet_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vet_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevettreatment.Vet_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vet_Stamp' in table 'vettreatment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevettreatment.Vet_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_K9Null() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_K9Null()
            Me(Me.tablevettreatment.VetRecord_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_DateNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_DateNull()
            Me(Me.tablevettreatment.VetRecord_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_TypeNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_TypeNull()
            Me(Me.tablevettreatment.VetRecord_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_MedsNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_MedsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_MedsNull()
            Me(Me.tablevettreatment.VetRecord_MedsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_ExpRecExistsNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_ExpRecExistsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_ExpRecExistsNull()
            Me(Me.tablevettreatment.VetRecord_ExpRecExistsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_NotesNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_NotesNull()
            Me(Me.tablevettreatment.VetRecord_NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_InstrNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_InstrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_InstrNull()
            Me(Me.tablevettreatment.VetRecord_InstrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_ExpenseIdNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_ExpenseIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_ExpenseIdNull()
            Me(Me.tablevettreatment.VetRecord_ExpenseIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_HandlerNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_HandlerNull()
            Me(Me.tablevettreatment.VetRecord_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_NextVisitNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_NextVisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_NextVisitNull()
            Me(Me.tablevettreatment.VetRecord_NextVisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetRecord_VetNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.VetRecord_VetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetRecord_VetNull()
            Me(Me.tablevettreatment.VetRecord_VetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVet_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.Vet_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVet_IsNewNull()
            Me(Me.tablevettreatment.Vet_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVet_StampNull() As Boolean
            Return Me.IsNull(Me.tablevettreatment.Vet_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVet_StampNull()
            Me(Me.tablevettreatment.Vet_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class weatherRow
        Inherits Global.System.Data.DataRow
        
        Private tableweather As weatherDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableweather = CType(Me.Table,weatherDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property weatherID() As String
            Get
                Return CType(Me(Me.tableweather.weatherIDColumn),String)
            End Get
            Set
                Me(Me.tableweather.weatherIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property weathercond() As String
            Get
                Try 
                    Return CType(Me(Me.tableweather.weathercondColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'weathercond' in table 'weather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableweather.weathercondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableweather.Weather_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather_IsNew' in table 'weather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableweather.Weather_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableweather.Weather_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather_Stamp' in table 'weather' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableweather.Weather_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsweathercondNull() As Boolean
            Return Me.IsNull(Me.tableweather.weathercondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetweathercondNull()
            Me(Me.tableweather.weathercondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeather_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableweather.Weather_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeather_IsNewNull()
            Me(Me.tableweather.Weather_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeather_StampNull() As Boolean
            Return Me.IsNull(Me.tableweather.Weather_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeather_StampNull()
            Me(Me.tableweather.Weather_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class wgtunitsRow
        Inherits Global.System.Data.DataRow
        
        Private tablewgtunits As wgtunitsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablewgtunits = CType(Me.Table,wgtunitsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wgtunit() As String
            Get
                Return CType(Me(Me.tablewgtunits.wgtunitColumn),String)
            End Get
            Set
                Me(Me.tablewgtunits.wgtunitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wgtexpl() As String
            Get
                Try 
                    Return CType(Me(Me.tablewgtunits.wgtexplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wgtexpl' in table 'wgtunits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewgtunits.wgtexplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswgtexplNull() As Boolean
            Return Me.IsNull(Me.tablewgtunits.wgtexplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwgtexplNull()
            Me(Me.tablewgtunits.wgtexplColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class USEMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableUSEMain As USEMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUSEMain = CType(Me.Table,USEMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ID() As String
            Get
                Return CType(Me(Me.tableUSEMain.USE_IDColumn),String)
            End Get
            Set
                Me(Me.tableUSEMain.USE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_AgyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_AgyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_AgyNum' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_AgyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Date' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_LocAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_LocAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_LocAddress' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_LocAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_LocCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_LocCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_LocCity' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_LocCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_District() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_District' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Type' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_DepartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_DepartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_DepartTime' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_DepartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ArriveTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ArriveTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ArriveTime' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ArriveTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ClearTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ClearTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ClearTime' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ClearTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_TotTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_TotTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_TotTime' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_TotTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqOfficer() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ReqOfficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqOfficer' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ReqOfficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqAgy() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ReqAgyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqAgy' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ReqAgyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ReqFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_ReqForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ReqFor' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_ReqForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Handler' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_K9' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_Count' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_BegMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_BegMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_BegMiles' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_BegMilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_EndMiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSEMain.USE_EndMilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_EndMiles' in table 'USEMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSEMain.USE_EndMilesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
