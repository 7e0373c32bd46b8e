Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class suspectsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_JailedAtNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_JailedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_JailedAtNull()
            Me(Me.tablesuspects.SUS_JailedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_CityNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_CityNull()
            Me(Me.tablesuspects.SUS_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_StateNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_StateNull()
            Me(Me.tablesuspects.SUS_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_ZipNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_ZipNull()
            Me(Me.tablesuspects.SUS_ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_PhoneNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_PhoneNull()
            Me(Me.tablesuspects.SUS_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IDNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.USE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IDNull()
            Me(Me.tablesuspects.USE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_ArrestedNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_ArrestedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_ArrestedNull()
            Me(Me.tablesuspects.SUS_ArrestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_ChargesNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_ChargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_ChargesNull()
            Me(Me.tablesuspects.SUS_ChargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_DateOfOccNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_DateOfOccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_DateOfOccNull()
            Me(Me.tablesuspects.SUS_DateOfOccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_HasParentNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_HasParentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_HasParentNull()
            Me(Me.tablesuspects.SUS_HasParentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_IsNewNull()
            Me(Me.tablesuspects.SUS_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_StampNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_StampNull()
            Me(Me.tablesuspects.SUS_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_TypeNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_TypeNull()
            Me(Me.tablesuspects.SUS_TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class teamtypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableteamtypes As teamtypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableteamtypes = CType(Me.Table,teamtypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Teamtype() As String
            Get 
                Return CType(Me(Me.tableteamtypes.TeamtypeColumn),String)
            End Get
            Set
                Me(Me.tableteamtypes.TeamtypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class trainingactsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletrainingacts As trainingactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletrainingacts = CType(Me.Table,trainingactsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_ID() As String
            Get 
                Return CType(Me(Me.tabletrainingacts.TngAct_IDColumn),String)
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TNG_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_ID' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TNG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Type' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Amount' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Unit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_UnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Unit' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Date' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Wgt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_WgtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Wgt' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_WgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_WgtUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_WgtUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_WgtUnit' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_WgtUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_WgtLbs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_WgtLbsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_WgtLbs' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_WgtLbsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_BakeTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_BakeTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_BakeTime' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_BakeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Located() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_LocatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Located' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_LocatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Released() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_ReleasedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Released' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_ReleasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_EngProperly() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_EngProperlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_EngProperly' in table 'trainingacts' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_EngProperlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_HideLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_HideLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_HideLoc' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_HideLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_NarcLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_NarcLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_NarcLoc' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_NarcLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Performance() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_PerformanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Performance' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_PerformanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Hgt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_HgtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Hgt' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_HgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Depth() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_DepthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Depth' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_DepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Note' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_HasParent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_HasParentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_HasParent' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_HasParentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_IsNew' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_Stamp' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_SearchEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_SearchEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_SearchEval' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_SearchEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_IndicateEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_IndicateEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_IndicateEval' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_IndicateEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_DifficultyEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_DifficultyEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_DifficultyEval' in table 'trainingacts' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_DifficultyEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_TrackDistFt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_TrackDistFtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_TrackDistFt' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_TrackDistFtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_TrackScentItemUsed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_TrackScentItemUsedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_TrackScentItemUsed' in table 'trainingacts' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_TrackScentItemUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_TrackScentItem() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_TrackScentItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_TrackScentItem' in table 'trainingacts' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_TrackScentItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_DistractionExpl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_DistractionExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_DistractionExpl' in table 'trainingacts' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_DistractionExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_TrackDistType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_TrackDistTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_TrackDistType' in table 'trainingacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_TrackDistTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TngAct_TrackDistCommon() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrainingacts.TngAct_TrackDistCommonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TngAct_TrackDistCommon' in table 'trainingacts' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrainingacts.TngAct_TrackDistCommonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trainingRow() As trainingRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("trainingtrainingacts")),trainingRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("trainingtrainingacts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNG_IDNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TNG_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNG_IDNull()
            Me(Me.tabletrainingacts.TNG_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_TypeNull()
            Me(Me.tabletrainingacts.TngAct_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_AmountNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTngAct_AmountNull()
            Me(Me.tabletrainingacts.TngAct_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTngAct_UnitNull() As Boolean
            Return Me.IsNull(Me.tabletrainingacts.TngAct_UnitColumn)
        End Function
        
    End Class
    
End Class
