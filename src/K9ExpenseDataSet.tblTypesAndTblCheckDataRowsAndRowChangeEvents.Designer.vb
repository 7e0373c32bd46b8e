Option Strict Off
Option Explicit On

Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTypes As tblTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_BudgetStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_BudgetStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_BudgetStartDateNull()
            Me(Me.tabletblTypes.TYPE_BudgetStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_BudgetEndStartNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_BudgetEndStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_BudgetEndStartNull()
            Me(Me.tabletblTypes.TYPE_BudgetEndStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_ActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_ActiveNull()
            Me(Me.tabletblTypes.TYPE_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_IncOrExpNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_IncOrExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_IncOrExpNull()
            Me(Me.tabletblTypes.TYPE_IncOrExpColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCheckDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCheckData As tblCheckDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCheckData = CType(Me.Table,tblCheckDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCheckDataID() As String
            Get
                Return CType(Me(Me.tabletblCheckData.tblCheckDataIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCheckData.tblCheckDataIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCheckData_DBlevel() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCheckData.tblCheckData_DBlevelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblCheckData_DBlevel' in table 'tblCheckData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCheckData.tblCheckData_DBlevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCheckData_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblCheckData.tblCheckData_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblCheckData_Date' in table 'tblCheckData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCheckData.tblCheckData_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblCheckData_DBlevelNull() As Boolean
            Return Me.IsNull(Me.tabletblCheckData.tblCheckData_DBlevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblCheckData_DBlevelNull()
            Me(Me.tabletblCheckData.tblCheckData_DBlevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblCheckData_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblCheckData.tblCheckData_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblCheckData_DateNull()
            Me(Me.tabletblCheckData.tblCheckData_DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblACCOUNTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblACCOUNTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblACCOUNTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblACCOUNTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblACCTYPERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblACCTYPERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblACCTYPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblACCTYPERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblMaintLogRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMaintLogRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMaintLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMaintLogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblMaintRemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMaintRemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMaintRemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMaintRemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblMaintTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMaintTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMaintTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMaintTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblNameListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblNameListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblNameListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblNameListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblSubTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSubTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSubTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSubTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblCheckDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCheckDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCheckDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCheckDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblCheckDataRowChanging"/>, <see cref="tblCheckDataRowChanged"/>, <see cref="tblCheckDataRowDeleting"/>, or <see cref="tblCheckDataRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblCheckDataRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCheckDataRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblACCOUNTRowChanging"/>, <see cref="tblACCOUNTRowChanged"/>, <see cref="tblACCOUNTRowDeleting"/>, or <see cref="tblACCOUNTRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As tblACCOUNTRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblACCTYPERowChanging"/>, <see cref="tblACCTYPERowChanged"/>, <see cref="tblACCTYPERowDeleting"/>, or <see cref="tblACCTYPERowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblACCTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As tblACCTYPERowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblMaintLogRowChanging"/>, <see cref="tblMaintLogRowChanged"/>, <see cref="tblMaintLogRowDeleting"/>, or <see cref="tblMaintLogRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblMaintLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMaintLogRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblMaintRemRowChanging"/>, <see cref="tblMaintRemRowChanged"/>, <see cref="tblMaintRemRowDeleting"/>, or <see cref="tblMaintRemRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblMaintRemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMaintRemRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblMaintTypesRowChanging"/>, <see cref="tblMaintTypesRowChanged"/>, <see cref="tblMaintTypesRowDeleting"/>, or <see cref="tblMaintTypesRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblMaintTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMaintTypesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblNameListRowChanging"/>, <see cref="tblNameListRowChanged"/>, <see cref="tblNameListRowDeleting"/>, or <see cref="tblNameListRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblNameListRowChangeEventHandler(ByVal sender As Object, ByVal e As tblNameListRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblSubTypesRowChanging"/>, <see cref="tblSubTypesRowChanged"/>, <see cref="tblSubTypesRowDeleting"/>, or <see cref="tblSubTypesRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblSubTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSubTypesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="tblTypesRowChanging"/>, <see cref="tblTypesRowChanged"/>, <see cref="tblTypesRowDeleting"/>, or <see cref="tblTypesRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub tblTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTypesRowChangeEvent)
End Class
