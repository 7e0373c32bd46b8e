Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class usageactsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Date' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Count' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Wgt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_WgtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Wgt' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_WgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_WgtUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_WgtUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_WgtUnit' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_WgtUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_WgtLbs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_WgtLbsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_WgtLbs' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_WgtLbsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Value' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_JailLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_JailLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_JailLoc' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_JailLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_LocType() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_LocTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_LocType' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_LocTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_FindType() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_FindTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_FindType' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_FindTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_PropertyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_PropertyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_PropertyNum' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_PropertyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Amount' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_ProperRelease() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_ProperReleaseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_ProperRelease' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_ProperReleaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_HasParent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_HasParentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_HasParent' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_HasParentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_IsNew' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Stamp' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_SearchEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_SearchEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_SearchEval' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_SearchEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_IndicateEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_IndicateEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_IndicateEval' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_IndicateEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_DifficultyEval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_DifficultyEvalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_DifficultyEval' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_DifficultyEvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackDistFt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_TrackDistFtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackDistFt' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_TrackDistFtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackScentItemUsed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_TrackScentItemUsedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackScentItemUsed' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_TrackScentItemUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackScentItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_TrackScentItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackScentItem' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_TrackScentItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackDistType() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_TrackDistTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackDistType' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_TrackDistTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_TrackDistCommon() As String
            Get
                Try 
                    Return CType(Me(Me.tableusageacts.UseAct_TrackDistCommonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_TrackDistCommon' in table 'usageacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusageacts.UseAct_TrackDistCommonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USEMainRow() As USEMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("usageusageacts")),USEMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("usageusageacts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IDNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.USE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IDNull()
            Me(Me.tableusageacts.USE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TypeNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TypeNull()
            Me(Me.tableusageacts.UseAct_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_NotesNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_NotesNull()
            Me(Me.tableusageacts.UseAct_NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_DateNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_DateNull()
            Me(Me.tableusageacts.UseAct_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_CountNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_CountNull()
            Me(Me.tableusageacts.UseAct_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtNull()
            Me(Me.tableusageacts.UseAct_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtUnitNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_WgtUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtUnitNull()
            Me(Me.tableusageacts.UseAct_WgtUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtLbsNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_WgtLbsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtLbsNull()
            Me(Me.tableusageacts.UseAct_WgtLbsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_ValueNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_ValueNull()
            Me(Me.tableusageacts.UseAct_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_JailLocNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_JailLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_JailLocNull()
            Me(Me.tableusageacts.UseAct_JailLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_LocTypeNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_LocTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_LocTypeNull()
            Me(Me.tableusageacts.UseAct_LocTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_FindTypeNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_FindTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_FindTypeNull()
            Me(Me.tableusageacts.UseAct_FindTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_PropertyNumNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_PropertyNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_PropertyNumNull()
            Me(Me.tableusageacts.UseAct_PropertyNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_AmountNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_AmountNull()
            Me(Me.tableusageacts.UseAct_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_ProperReleaseNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_ProperReleaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_ProperReleaseNull()
            Me(Me.tableusageacts.UseAct_ProperReleaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_HasParentNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_HasParentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_HasParentNull()
            Me(Me.tableusageacts.UseAct_HasParentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_IsNewNull()
            Me(Me.tableusageacts.UseAct_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_StampNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_StampNull()
            Me(Me.tableusageacts.UseAct_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_SearchEvalNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_SearchEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_SearchEvalNull()
            Me(Me.tableusageacts.UseAct_SearchEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_IndicateEvalNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_IndicateEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_IndicateEvalNull()
            Me(Me.tableusageacts.UseAct_IndicateEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_DifficultyEvalNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_DifficultyEvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_DifficultyEvalNull()
            Me(Me.tableusageacts.UseAct_DifficultyEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackDistFtNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_TrackDistFtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackDistFtNull()
            Me(Me.tableusageacts.UseAct_TrackDistFtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackScentItemUsedNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_TrackScentItemUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackScentItemUsedNull()
            Me(Me.tableusageacts.UseAct_TrackScentItemUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackScentItemNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_TrackScentItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackScentItemNull()
            Me(Me.tableusageacts.UseAct_TrackScentItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackDistTypeNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_TrackDistTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackDistTypeNull()
            Me(Me.tableusageacts.UseAct_TrackDistTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackDistCommonNull() As Boolean
            Return Me.IsNull(Me.tableusageacts.UseAct_TrackDistCommonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackDistCommonNull()
            Me(Me.tableusageacts.UseAct_TrackDistCommonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class usagefindtypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableusagefindtypes As usagefindtypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusagefindtypes = CType(Me.Table,usagefindtypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property findtype() As String
            Get
                Return CType(Me(Me.tableusagefindtypes.findtypeColumn),String)
            End Get
            Set
                Me(Me.tableusagefindtypes.findtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseFindType_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableusagefindtypes.UseFindType_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseFindType_IsNew' in table 'usagefindtypes' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableusagefindtypes.UseFindType_IsNewColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
