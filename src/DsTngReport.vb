' Adds per-column DBNull helpers to the UsageActs row, and event-argument classes for row changes
' on six tables. Each Is...Null function asks the base DataRow whether a column, reached through
' the row's tableUsageActs reference, holds DBNull. Each Set...Null sub writes Convert.DBNull into
' that same column, so after a call to a setter its matching test returns True. The event-argument
' classes take a typed row and a DataRowAction in the constructor and expose both read-only. The
' delegates fix the signature of the handler that receives them. Option Strict Off permits
' implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UsageActsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat this member as non-user code, so with Just
        ''' My Code enabled, stepping passes over it; the same applies to each member here that
        ''' carries the attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TypeNull()
            ' Writing through the DataColumn indexer raises the table's ColumnChanging and
            ' RowChanging events, and on an attached Unchanged row it moves RowState to Modified;
            ' if the column does not allow DBNull, the row rejects the change with
            ' NoNullAllowedException.
            Me(Me.tableUsageActs.UseAct_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets a caller test UseAct_Notes before converting it, since casting DBNull to a string
        ''' or number throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_NotesNull() As Boolean
            ' IsNull with a DataColumn reads the row's default version, so on a row whose RowState
            ' is Deleted it throws DeletedRowInaccessibleException instead of returning a Boolean.
            Return Me.IsNull(Me.tableUsageActs.UseAct_NotesColumn)
        End Function
        
        ''' <summary>
        ''' Afterwards IsUseAct_NotesNull returns True until some non-null value is written to the
        ''' column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_NotesNull()
            Me(Me.tableUsageActs.UseAct_NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row fresh from NewRow starts with each column's DefaultValue, which is DBNull unless
        ''' one was set, so an untouched date reads True here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_DateNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_DateColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit, this clearing changes only the Proposed version; Current keeps the old
        ''' date until EndEdit, and CancelEdit restores it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_DateNull()
            Me(Me.tableUsageActs.UseAct_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: with UseAct_Count holding 3 this returns False, and after SetUseAct_CountNull
        ''' it returns True; a stored 0 is a value, so it also returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_CountNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_CountColumn)
        End Function
        
        ''' <summary>
        ''' After the clear, AcceptChanges makes DBNull both the Current and Original value, while
        ''' RejectChanges brings back the previous count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_CountNull()
            Me(Me.tableUsageActs.UseAct_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks UseAct_Wgt on its own; nothing here keeps it in step with UseAct_WgtUnit or
        ''' UseAct_WgtLbs, so each can be null independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_WgtColumn)
        End Function
        
        ''' <summary>
        ''' Clears only UseAct_Wgt; UseAct_WgtUnit and UseAct_WgtLbs keep their values unless their
        ''' own setters are also called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtNull()
            Me(Me.tableUsageActs.UseAct_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull in UseAct_WgtUnit, regardless of whether UseAct_Wgt itself holds a
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtUnitNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_WgtUnitColumn)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other setters: one column is cleared, and no related column is
        ''' touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtUnitNull()
            Me(Me.tableUsageActs.UseAct_WgtUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UseAct_WgtLbs separately; a value in UseAct_Wgt does not make this return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_WgtLbsNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_WgtLbsColumn)
        End Function
        
        ''' <summary>
        ''' Clearing this column does not recompute or clear UseAct_Wgt; the two are stored
        ''' independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_WgtLbsNull()
            Me(Me.tableUsageActs.UseAct_WgtLbsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Zero or a negative number stored in UseAct_Value is still a value, so only DBNull yields
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_ValueNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_ValueColumn)
        End Function
        
        ''' <summary>
        ''' As with every setter here, the write raises the column and row change events before the
        ''' value is committed to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_ValueNull()
            Me(Me.tableUsageActs.UseAct_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards reads of UseAct_JailLoc, which can hold DBNull when nothing was ever assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_JailLocNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_JailLocColumn)
        End Function
        
        ''' <summary>
        ''' Clears UseAct_JailLoc without affecting UseAct_LocType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_JailLocNull()
            Me(Me.tableUsageActs.UseAct_JailLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UseAct_LocType alone; UseAct_JailLoc may still hold a value when this returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_LocTypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_LocTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears UseAct_LocType without affecting UseAct_JailLoc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_LocTypeNull()
            Me(Me.tableUsageActs.UseAct_LocTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull in UseAct_FindType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_FindTypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_FindTypeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into UseAct_FindType; no other column changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_FindTypeNull()
            Me(Me.tableUsageActs.UseAct_FindTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks UseAct_PropertyNum independently of UseAct_Amount and UseAct_Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_PropertyNumNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_PropertyNumColumn)
        End Function
        
        ''' <summary>
        ''' Clearing UseAct_PropertyNum leaves every other column of the row as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_PropertyNumNull()
            Me(Me.tableUsageActs.UseAct_PropertyNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A 0 stored in UseAct_Amount is a value, not a null, so it returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_AmountNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_AmountColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into UseAct_Amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_AmountNull()
            Me(Me.tableUsageActs.UseAct_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull gives this column a "not set" state that is separate from any value it can store,
        ''' and only that state returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_ProperReleaseNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_ProperReleaseColumn)
        End Function
        
        ''' <summary>
        ''' Resets UseAct_ProperRelease to the not-set state rather than to any stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_ProperReleaseNull()
            Me(Me.tableUsageActs.UseAct_ProperReleaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As with UseAct_ProperRelease, only the not-set state of UseAct_HasParent yields True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_HasParentNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_HasParentColumn)
        End Function
        
        ''' <summary>
        ''' Returns UseAct_HasParent to the not-set state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_HasParentNull()
            Me(Me.tableUsageActs.UseAct_HasParentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the UseAct_IsNew column of this row; it says nothing about the DataRow's own
        ''' RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_IsNewColumn)
        End Function
        
        ''' <summary>
        ''' Clears the UseAct_IsNew column only; the row's RowState changes as with any other write,
        ''' not because of this column's meaning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_IsNewNull()
            Me(Me.tableUsageActs.UseAct_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when UseAct_Stamp holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_StampNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_StampColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into UseAct_Stamp.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_StampNull()
            Me(Me.tableUsageActs.UseAct_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UseAct_SearchEval separately from UseAct_IndicateEval and UseAct_DifficultyEval.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_SearchEvalNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_SearchEvalColumn)
        End Function
        
        ''' <summary>
        ''' Clears UseAct_SearchEval alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_SearchEvalNull()
            Me(Me.tableUsageActs.UseAct_SearchEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UseAct_IndicateEval without regard to the other two evaluation columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_IndicateEvalNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_IndicateEvalColumn)
        End Function
        
        ''' <summary>
        ''' Clears UseAct_IndicateEval alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_IndicateEvalNull()
            Me(Me.tableUsageActs.UseAct_IndicateEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UseAct_DifficultyEval without regard to the other two evaluation columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_DifficultyEvalNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_DifficultyEvalColumn)
        End Function
        
        ''' <summary>
        ''' Clears UseAct_DifficultyEval alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_DifficultyEvalNull()
            Me(Me.tableUsageActs.UseAct_DifficultyEvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A distance of 0 in UseAct_TrackDistFt returns False; only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackDistFtNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_TrackDistFtColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into UseAct_TrackDistFt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackDistFtNull()
            Me(Me.tableUsageActs.UseAct_TrackDistFtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UseAct_TrackScentItemUsed apart from UseAct_TrackScentItem; each column can be
        ''' null regardless of the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackScentItemUsedNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_TrackScentItemUsedColumn)
        End Function
        
        ''' <summary>
        ''' Clears UseAct_TrackScentItemUsed and leaves UseAct_TrackScentItem untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackScentItemUsedNull()
            Me(Me.tableUsageActs.UseAct_TrackScentItemUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when UseAct_TrackScentItem holds DBNull, whatever UseAct_TrackScentItemUsed
        ''' contains.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseAct_TrackScentItemNull() As Boolean
            Return Me.IsNull(Me.tableUsageActs.UseAct_TrackScentItemColumn)
        End Function
        
        ''' <summary>
        ''' Last of the setters; like the rest, it clears one column and relies on the DataRow
        ''' indexer for events and change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseAct_TrackScentItemNull()
            Me(Me.tableUsageActs.UseAct_TrackScentItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor and never reassigned, so each event object stays paired with
        ''' a single row.
        ''' </summary>
        Private eventRow As DataTable1Row
        
        ''' <summary>
        ''' The DataRowAction, for example Add, Change, Delete, Commit or Rollback, that describes
        ''' what happened to eventRow.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, with no checks; a Nothing row is kept and later returned
        ''' by Row as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable1Row, ByVal action As Global.System.Data.DataRowAction)
            ' The EventArgs base constructor adds no state of its own.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the exact row object passed to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataTable1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Example: an object built with DataRowAction.Delete returns Delete here every time it is
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LogCiteTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the LogCiteTableRow given at construction; nothing in the class can replace it.
        ''' </summary>
        Private eventRow As LogCiteTableRow
        
        ''' <summary>
        ''' The DataRowAction that goes with eventRow, fixed when the object is created.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts any row and action without validation, storing them for the read-only
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LogCiteTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives handlers the affected row as a LogCiteTableRow, without casting from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LogCiteTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action captured at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsageReportDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The affected UsageReportDataRow, fixed for the object's lifetime.
        ''' </summary>
        Private eventRow As UsageReportDataRow
        
        ''' <summary>
        ''' The action applied to eventRow, taken from the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both arguments are copied into fields; a Nothing row is neither rejected nor replaced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsageReportDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the UsageReportDataRow stored by the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsageReportDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored DataRowAction; it cannot be changed after construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NameTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The NameTableRow this event concerns, assigned only in the constructor.
        ''' </summary>
        Private eventRow As NameTableRow
        
        ''' <summary>
        ''' The DataRowAction paired with eventRow.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures row and action; the object exposes them read-only from then on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NameTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives handlers the affected row already typed as NameTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NameTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Example: built with DataRowAction.Add, this always returns Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UOFreportRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The UOFreportRow this event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As UOFreportRow
        
        ''' <summary>
        ''' The action that goes with eventRow.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values without checking them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UOFreportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the UOFreportRow passed to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UOFreportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction passed to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsageActsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The UsageActsRow this event concerns; through it, a handler can call the Is...Null
        ''' helpers above on the changed row.
        ''' </summary>
        Private eventRow As UsageActsRow
        
        ''' <summary>
        ''' The DataRowAction for eventRow, fixed when the event object is built.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a UsageActsRow with its action; neither argument is validated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsageActsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the UsageActsRow, typed, so a handler can test its columns without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsageActsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Example: built with DataRowAction.Change, this returns Change, telling the handler the
        ''' row's values were modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the method that will handle the <see cref="DsTngReport.DataTable1RowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub DataTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable1RowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="DsTngReport.LogCiteTableRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub LogCiteTableRowChangeEventHandler(ByVal sender As Object, ByVal e As LogCiteTableRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="DsTngReport.UsageReportDataRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub UsageReportDataRowChangeEventHandler(ByVal sender As Object, ByVal e As UsageReportDataRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="DsTngReport.NameTableRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub NameTableRowChangeEventHandler(ByVal sender As Object, ByVal e As NameTableRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="DsTngReport.UOFreportRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub UOFreportRowChangeEventHandler(ByVal sender As Object, ByVal e As UOFreportRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="DsTngReport.UsageActsRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub UsageActsRowChangeEventHandler(ByVal sender As Object, ByVal e As UsageActsRowChangeEvent)
End Class
