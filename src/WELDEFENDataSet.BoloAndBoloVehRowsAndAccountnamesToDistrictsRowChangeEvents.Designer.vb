Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoloRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bolo_HairColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_HairColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_HairColor' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_HairColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BoloVeh_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.BoloVeh_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_ID' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.BoloVeh_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bolo_Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Reason' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bolo_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableBolo.Bolo_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Notes' in table 'Bolo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBolo.Bolo_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_NameNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_NameNull()
            Me(Me.tableBolo.Bolo_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_DOBNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_DOBNull()
            Me(Me.tableBolo.Bolo_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_SSNNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_SSNNull()
            Me(Me.tableBolo.Bolo_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_GenderNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_GenderNull()
            Me(Me.tableBolo.Bolo_GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_RaceNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_RaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_RaceNull()
            Me(Me.tableBolo.Bolo_RaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_HgtNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_HgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_HgtNull()
            Me(Me.tableBolo.Bolo_HgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_WgtNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_WgtNull()
            Me(Me.tableBolo.Bolo_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_EyeColorNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_EyeColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_EyeColorNull()
            Me(Me.tableBolo.Bolo_EyeColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_HairColorNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_HairColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_HairColorNull()
            Me(Me.tableBolo.Bolo_HairColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBoloVeh_IDNull() As Boolean
            Return Me.IsNull(Me.tableBolo.BoloVeh_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBoloVeh_IDNull()
            Me(Me.tableBolo.BoloVeh_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_ReasonNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_ReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_ReasonNull()
            Me(Me.tableBolo.Bolo_ReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBolo_NotesNull() As Boolean
            Return Me.IsNull(Me.tableBolo.Bolo_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBolo_NotesNull()
            Me(Me.tableBolo.Bolo_NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BoloVehRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoloVeh As BoloVehDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoloVeh = CType(Me.Table,BoloVehDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_ID() As String
            Get
                Return CType(Me(Me.tableBoloVeh.BoloVeh_IDColumn),String)
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_LICnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_LICnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_LICnum' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_LICnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_LICstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_LICstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_LICstate' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_LICstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_VEHyear() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_VEHyearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_VEHyear' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_VEHyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_VEHmake() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_VEHmakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_VEHmake' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_VEHmakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_VEHmodel() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_VEHmodelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_VEHmodel' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_VEHmodelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_VEHstyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_VEHstyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_VEHstyle' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_VEHstyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_VIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_VINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_VIN' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_VINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_color1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_color1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_color1' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_color1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_color2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_color2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_color2' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_color2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolo_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.Bolo_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bolo_Id' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.Bolo_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_Reason' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoloVeh_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoloVeh.BoloVeh_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoloVeh_Notes' in table 'BoloVeh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoloVeh.BoloVeh_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_LICnumNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_LICnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_LICnumNull()
            Me(Me.tableBoloVeh.BoloVeh_LICnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_LICstateNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_LICstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_LICstateNull()
            Me(Me.tableBoloVeh.BoloVeh_LICstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_VEHyearNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_VEHyearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_VEHyearNull()
            Me(Me.tableBoloVeh.BoloVeh_VEHyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_VEHmakeNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_VEHmakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_VEHmakeNull()
            Me(Me.tableBoloVeh.BoloVeh_VEHmakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_VEHmodelNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_VEHmodelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_VEHmodelNull()
            Me(Me.tableBoloVeh.BoloVeh_VEHmodelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_VEHstyleNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_VEHstyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_VEHstyleNull()
            Me(Me.tableBoloVeh.BoloVeh_VEHstyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_VINNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_VINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_VINNull()
            Me(Me.tableBoloVeh.BoloVeh_VINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_color1Null() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_color1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_color1Null()
            Me(Me.tableBoloVeh.BoloVeh_color1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_color2Null() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_color2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_color2Null()
            Me(Me.tableBoloVeh.BoloVeh_color2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBolo_IdNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.Bolo_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBolo_IdNull()
            Me(Me.tableBoloVeh.Bolo_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_ReasonNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_ReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_ReasonNull()
            Me(Me.tableBoloVeh.BoloVeh_ReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoloVeh_NotesNull() As Boolean
            Return Me.IsNull(Me.tableBoloVeh.BoloVeh_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoloVeh_NotesNull()
            Me(Me.tableBoloVeh.BoloVeh_NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class accountnamesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As accountnamesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As accountnamesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As accountnamesRow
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
    Public Class activitycodesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As activitycodesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As activitycodesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As activitycodesRow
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
    Public Class AgencyInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AgencyInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AgencyInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AgencyInfoRow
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
    Public Class aidtypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As aidtypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As aidtypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As aidtypesRow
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
    Public Class certsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As certsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As certsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As certsRow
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
    Public Class certtypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As certtypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As certtypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As certtypesRow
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
    Public Class ContactkeywordRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContactkeywordRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContactkeywordRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContactkeywordRow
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
    Public Class contactsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As contactsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As contactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As contactsRow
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
    Public Class districtsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As districtsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As districtsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As districtsRow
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
    
End Class
