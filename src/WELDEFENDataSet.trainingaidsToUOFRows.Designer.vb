Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trainingaidsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_FinWgtNull()
            Me(Me.tabletrainingaids.TngAids_FinWgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_DateRetNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_DateRetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_DateRetNull()
            Me(Me.tabletrainingaids.TngAids_DateRetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_RetToNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_RetToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_RetToNull()
            Me(Me.tabletrainingaids.TngAids_RetToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_ContainerTypeNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_ContainerTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_ContainerTypeNull()
            Me(Me.tabletrainingaids.TngAids_ContainerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_WgtUnitNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_WgtUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_WgtUnitNull()
            Me(Me.tabletrainingaids.TngAids_WgtUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_ContWgtUnitNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_ContWgtUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_ContWgtUnitNull()
            Me(Me.tabletrainingaids.TngAids_ContWgtUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_ActiveNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_ActiveNull()
            Me(Me.tabletrainingaids.TngAids_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isextra1Null() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.extra1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setextra1Null()
            Me(Me.tabletrainingaids.extra1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isextra2Null() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.extra2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setextra2Null()
            Me(Me.tabletrainingaids.extra2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_IsNewNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_IsNewNull()
            Me(Me.tabletrainingaids.TngAids_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_StampNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_StampNull()
            Me(Me.tabletrainingaids.TngAids_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class trainingtypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletrainingtypes As trainingtypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletrainingtypes = CType(Me.Table,trainingtypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngTypes_Type() As String
            Get
                Return CType(Me(Me.tabletrainingtypes.TngTypes_TypeColumn),String)
            End Get
            Set
                Me(Me.tabletrainingtypes.TngTypes_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngTypes_Expl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingtypes.TngTypes_ExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngTypes_Expl' in table 'trainingtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingtypes.TngTypes_ExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngTypes_NarcBite() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingtypes.TngTypes_NarcBiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngTypes_NarcBite' in table 'trainingtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingtypes.TngTypes_NarcBiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngTypes_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainingtypes.TngTypes_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngTypes_IsNew' in table 'trainingtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingtypes.TngTypes_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngTypes_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainingtypes.TngTypes_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngTypes_Stamp' in table 'trainingtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingtypes.TngTypes_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngTypes_ExplNull() As Boolean
            Return Me.IsNull(Me.tabletrainingtypes.TngTypes_ExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngTypes_ExplNull()
            Me(Me.tabletrainingtypes.TngTypes_ExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngTypes_NarcBiteNull() As Boolean
            Return Me.IsNull(Me.tabletrainingtypes.TngTypes_NarcBiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngTypes_NarcBiteNull()
            Me(Me.tabletrainingtypes.TngTypes_NarcBiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngTypes_IsNewNull() As Boolean
            Return Me.IsNull(Me.tabletrainingtypes.TngTypes_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngTypes_IsNewNull()
            Me(Me.tabletrainingtypes.TngTypes_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngTypes_StampNull() As Boolean
            Return Me.IsNull(Me.tabletrainingtypes.TngTypes_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngTypes_StampNull()
            Me(Me.tabletrainingtypes.TngTypes_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class trainschedRow
        Inherits Global.System.Data.DataRow
        
        Private tabletrainsched As trainschedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletrainsched = CType(Me.Table,trainschedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainschedID() As String
            Get
                Return CType(Me(Me.tabletrainsched.trainschedIDColumn),String)
            End Get
            Set
                Me(Me.tabletrainsched.trainschedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property traindate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.traindateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'traindate' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.traindateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainheader() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.trainheaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trainheader' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.trainheaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainexp() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.trainexpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trainexp' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.trainexpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainmand() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.trainmandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trainmand' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.trainmandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainspons() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.trainsponsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trainspons' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.trainsponsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainstarttime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.trainstarttimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trainstarttime' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.trainstarttimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainendtime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.trainendtimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trainendtime' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.trainendtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngSched_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.TngSched_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngSched_IsNew' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.TngSched_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngSched_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainsched.TngSched_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngSched_Stamp' in table 'trainsched' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainsched.TngSched_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstraindateNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.traindateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettraindateNull()
            Me(Me.tabletrainsched.traindateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrainheaderNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.trainheaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrainheaderNull()
            Me(Me.tabletrainsched.trainheaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrainexpNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.trainexpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrainexpNull()
            Me(Me.tabletrainsched.trainexpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrainmandNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.trainmandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrainmandNull()
            Me(Me.tabletrainsched.trainmandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrainsponsNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.trainsponsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrainsponsNull()
            Me(Me.tabletrainsched.trainsponsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrainstarttimeNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.trainstarttimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrainstarttimeNull()
            Me(Me.tabletrainsched.trainstarttimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrainendtimeNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.trainendtimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrainendtimeNull()
            Me(Me.tabletrainsched.trainendtimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngSched_IsNewNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.TngSched_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngSched_IsNewNull()
            Me(Me.tabletrainsched.TngSched_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngSched_StampNull() As Boolean
            Return Me.IsNull(Me.tabletrainsched.TngSched_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngSched_StampNull()
            Me(Me.tabletrainsched.TngSched_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class treatmenttypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletreatmenttypes As treatmenttypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletreatmenttypes = CType(Me.Table,treatmenttypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreatTypes_Type() As String
            Get
                Return CType(Me(Me.tabletreatmenttypes.TreatTypes_TypeColumn),String)
            End Get
            Set
                Me(Me.tabletreatmenttypes.TreatTypes_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreatTypes_Expl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletreatmenttypes.TreatTypes_ExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreatTypes_Expl' in table 'treatmenttypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletreatmenttypes.TreatTypes_ExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreatTypes_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletreatmenttypes.TreatTypes_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreatTypes_IsNew' in table 'treatmenttypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletreatmenttypes.TreatTypes_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreatTypes_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletreatmenttypes.TreatTypes_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreatTypes_Stamp' in table 'treatmenttypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletreatmenttypes.TreatTypes_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatTypes_ExplNull() As Boolean
            Return Me.IsNull(Me.tabletreatmenttypes.TreatTypes_ExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatTypes_ExplNull()
            Me(Me.tabletreatmenttypes.TreatTypes_ExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatTypes_IsNewNull() As Boolean
            Return Me.IsNull(Me.tabletreatmenttypes.TreatTypes_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatTypes_IsNewNull()
            Me(Me.tabletreatmenttypes.TreatTypes_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatTypes_StampNull() As Boolean
            Return Me.IsNull(Me.tabletreatmenttypes.TreatTypes_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatTypes_StampNull()
            Me(Me.tabletreatmenttypes.TreatTypes_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UnittableRow
        Inherits Global.System.Data.DataRow
        
        Private tableUnittable As UnittableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUnittable = CType(Me.Table,UnittableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unittype() As String
            Get
                Return CType(Me(Me.tableUnittable.unittypeColumn),String)
            End Get
            Set
                Me(Me.tableUnittable.unittypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUnittable.Unit_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_IsNew' in table 'Unittable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnittable.Unit_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUnittable.Unit_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_Stamp' in table 'Unittable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnittable.Unit_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableUnittable.Unit_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IsNewNull()
            Me(Me.tableUnittable.Unit_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_StampNull() As Boolean
            Return Me.IsNull(Me.tableUnittable.Unit_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_StampNull()
            Me(Me.tableUnittable.Unit_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UOFRow
        Inherits Global.System.Data.DataRow
        
        Private tableUOF As UOFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUOF = CType(Me.Table,UOFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_ID() As String
            Get
                Return CType(Me(Me.tableUOF.UOF_IDColumn),String)
            End Get
            Set
                Me(Me.tableUOF.UOF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_Type' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOF_RptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUOF.UOF_RptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOF_RptDate' in table 'UOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUOF.UOF_RptDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
