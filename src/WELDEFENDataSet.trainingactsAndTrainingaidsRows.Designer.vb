Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trainingactsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_UnitNull()
            Me(Me.tabletrainingacts.TngAct_UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DateNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DateNull()
            Me(Me.tabletrainingacts.TngAct_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_WgtNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_WgtNull()
            Me(Me.tabletrainingacts.TngAct_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_WgtUnitNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_WgtUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_WgtUnitNull()
            Me(Me.tabletrainingacts.TngAct_WgtUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_WgtLbsNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_WgtLbsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_WgtLbsNull()
            Me(Me.tabletrainingacts.TngAct_WgtLbsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_BakeTimeNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_BakeTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_BakeTimeNull()
            Me(Me.tabletrainingacts.TngAct_BakeTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_LocatedNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_LocatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_LocatedNull()
            Me(Me.tabletrainingacts.TngAct_LocatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_ReleasedNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_ReleasedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_ReleasedNull()
            Me(Me.tabletrainingacts.TngAct_ReleasedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_EngProperlyNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_EngProperlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_EngProperlyNull()
            Me(Me.tabletrainingacts.TngAct_EngProperlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_HideLocNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_HideLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_HideLocNull()
            Me(Me.tabletrainingacts.TngAct_HideLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_NarcLocNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_NarcLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_NarcLocNull()
            Me(Me.tabletrainingacts.TngAct_NarcLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_PerformanceNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_PerformanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_PerformanceNull()
            Me(Me.tabletrainingacts.TngAct_PerformanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_HgtNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_HgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_HgtNull()
            Me(Me.tabletrainingacts.TngAct_HgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DepthNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_DepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DepthNull()
            Me(Me.tabletrainingacts.TngAct_DepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_NoteNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_NoteNull()
            Me(Me.tabletrainingacts.TngAct_NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_HasParentNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_HasParentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_HasParentNull()
            Me(Me.tabletrainingacts.TngAct_HasParentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_IsNewNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_IsNewNull()
            Me(Me.tabletrainingacts.TngAct_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_StampNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_StampNull()
            Me(Me.tabletrainingacts.TngAct_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_SearchEvalNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_SearchEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_SearchEvalNull()
            Me(Me.tabletrainingacts.TngAct_SearchEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_IndicateEvalNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_IndicateEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_IndicateEvalNull()
            Me(Me.tabletrainingacts.TngAct_IndicateEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DifficultyEvalNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_DifficultyEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DifficultyEvalNull()
            Me(Me.tabletrainingacts.TngAct_DifficultyEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackDistFtNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_TrackDistFtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackDistFtNull()
            Me(Me.tabletrainingacts.TngAct_TrackDistFtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackScentItemUsedNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_TrackScentItemUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackScentItemUsedNull()
            Me(Me.tabletrainingacts.TngAct_TrackScentItemUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackScentItemNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_TrackScentItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackScentItemNull()
            Me(Me.tabletrainingacts.TngAct_TrackScentItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_DistractionExplNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_DistractionExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_DistractionExplNull()
            Me(Me.tabletrainingacts.TngAct_DistractionExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackDistTypeNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_TrackDistTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackDistTypeNull()
            Me(Me.tabletrainingacts.TngAct_TrackDistTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TrackDistCommonNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_TrackDistCommonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TrackDistCommonNull()
            Me(Me.tabletrainingacts.TngAct_TrackDistCommonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class trainingaidsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletrainingaids As trainingaidsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletrainingaids = CType(Me.Table,trainingaidsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_ID() As String
            Get
                Return CType(Me(Me.tabletrainingaids.TngAids_IDColumn),String)
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_Type' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_Wgt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_WgtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_Wgt' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_WgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_ContainerWgt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_ContainerWgtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_ContainerWgt' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_ContainerWgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_DateRec() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_DateRecColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_DateRec' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_DateRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_RecFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_RecFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_RecFrom' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_RecFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_OrigCaseNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_OrigCaseNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_OrigCaseNum' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_OrigCaseNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_AssnTo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_AssnToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_AssnTo' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_AssnToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_AssDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_AssDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_AssDate' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_AssDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_FinWgt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_FinWgtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_FinWgt' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_FinWgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_DateRet() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_DateRetColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_DateRet' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_DateRetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_RetTo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_RetToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_RetTo' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_RetToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_ContainerType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_ContainerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_ContainerType' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_ContainerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_WgtUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_WgtUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_WgtUnit' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_WgtUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_ContWgtUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_ContWgtUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_ContWgtUnit' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_ContWgtUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_Active() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_Active' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extra1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.extra1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extra1' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.extra1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extra2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.extra2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extra2' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.extra2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_IsNew' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAids_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainingaids.TngAids_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAids_Stamp' in table 'trainingaids' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingaids.TngAids_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_TypeNull()
            Me(Me.tabletrainingaids.TngAids_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_WgtNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_WgtNull()
            Me(Me.tabletrainingaids.TngAids_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_ContainerWgtNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_ContainerWgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_ContainerWgtNull()
            Me(Me.tabletrainingaids.TngAids_ContainerWgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_DateRecNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_DateRecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_DateRecNull()
            Me(Me.tabletrainingaids.TngAids_DateRecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_RecFromNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_RecFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_RecFromNull()
            Me(Me.tabletrainingaids.TngAids_RecFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_OrigCaseNumNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_OrigCaseNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_OrigCaseNumNull()
            Me(Me.tabletrainingaids.TngAids_OrigCaseNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_AssnToNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_AssnToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_AssnToNull()
            Me(Me.tabletrainingaids.TngAids_AssnToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_AssDateNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_AssDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAids_AssDateNull()
            Me(Me.tabletrainingaids.TngAids_AssDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAids_FinWgtNull() As Boolean
            Return Me.IsNull(Me.tabletrainingaids.TngAids_FinWgtColumn)
        End Function
        
    End Class
    
End Class
