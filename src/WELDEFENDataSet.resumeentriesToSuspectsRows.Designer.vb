Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class resumeentriesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resume_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumeentries.Resume_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume_Title' in table 'resumeentries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumeentries.Resume_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resume_Entry() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumeentries.Resume_EntryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume_Entry' in table 'resumeentries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumeentries.Resume_EntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resume_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumeentries.Resume_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume_Handler' in table 'resumeentries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumeentries.Resume_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resume_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumeentries.Resume_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume_K9' in table 'resumeentries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumeentries.Resume_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resume_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableresumeentries.Resume_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume_IsNew' in table 'resumeentries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumeentries.Resume_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resume_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumeentries.Resume_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume_Stamp' in table 'resumeentries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumeentries.Resume_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResume_DateNull() As Boolean
            Return Me.IsNull(Me.tableresumeentries.Resume_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResume_DateNull()
            Me(Me.tableresumeentries.Resume_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResume_TitleNull() As Boolean
            Return Me.IsNull(Me.tableresumeentries.Resume_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResume_TitleNull()
            Me(Me.tableresumeentries.Resume_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResume_EntryNull() As Boolean
            Return Me.IsNull(Me.tableresumeentries.Resume_EntryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResume_EntryNull()
            Me(Me.tableresumeentries.Resume_EntryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResume_HandlerNull() As Boolean
            Return Me.IsNull(Me.tableresumeentries.Resume_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResume_HandlerNull()
            Me(Me.tableresumeentries.Resume_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResume_K9Null() As Boolean
            Return Me.IsNull(Me.tableresumeentries.Resume_K9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResume_K9Null()
            Me(Me.tableresumeentries.Resume_K9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResume_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableresumeentries.Resume_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResume_IsNewNull()
            Me(Me.tableresumeentries.Resume_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResume_StampNull() As Boolean
            Return Me.IsNull(Me.tableresumeentries.Resume_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResume_StampNull()
            Me(Me.tableresumeentries.Resume_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sessiontypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesessiontype As sessiontypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesessiontype = CType(Me.Table,sessiontypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sessiontype() As String
            Get
                Return CType(Me(Me.tablesessiontype.sessiontypeColumn),String)
            End Get
            Set
                Me(Me.tablesessiontype.sessiontypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Session_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesessiontype.Session_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Session_IsNew' in table 'sessiontype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesessiontype.Session_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Session_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesessiontype.Session_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Session_Stamp' in table 'sessiontype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesessiontype.Session_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSession_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablesessiontype.Session_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSession_IsNewNull()
            Me(Me.tablesessiontype.Session_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSession_StampNull() As Boolean
            Return Me.IsNull(Me.tablesessiontype.Session_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSession_StampNull()
            Me(Me.tablesessiontype.Session_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class statetableRow
        Inherits Global.System.Data.DataRow
        
        Private tablestatetable As statetableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestatetable = CType(Me.Table,statetableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abbreviation() As String
            Get
                Return CType(Me(Me.tablestatetable.abbreviationColumn),String)
            End Get
            Set
                Me(Me.tablestatetable.abbreviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statename() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatetable.StatenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statename' in table 'statetable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatetable.StatenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatenameNull() As Boolean
            Return Me.IsNull(Me.tablestatetable.StatenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatenameNull()
            Me(Me.tablestatetable.StatenameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class suspectsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesuspects As suspectsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesuspects = CType(Me.Table,suspectsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_ID() As String
            Get
                Return CType(Me(Me.tablesuspects.SUS_IDColumn),String)
            End Get
            Set
                Me(Me.tablesuspects.SUS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Last() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_LastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Last' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_LastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_First() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_FirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_First' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_FirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Middle() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_MiddleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Middle' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_MiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_DOB' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_SSN' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_HGT() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_HGTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_HGT' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_HGTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_WGT() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_WGTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_WGT' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_WGTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Address' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_JailedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_JailedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_JailedAt' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_JailedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_City() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_City' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_State() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_State' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Zip' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Phone' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.USE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE_ID' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.USE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Arrested() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_ArrestedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Arrested' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_ArrestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Charges() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_ChargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Charges' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_ChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_DateOfOcc() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_DateOfOccColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_DateOfOcc' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_DateOfOccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_HasParent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_HasParentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_HasParent' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_HasParentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_IsNew' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Stamp' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablesuspects.SUS_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Type' in table 'suspects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesuspects.SUS_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USEMainRow() As USEMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("usagesuspects")),USEMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("usagesuspects"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_LastNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_LastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_LastNull()
            Me(Me.tablesuspects.SUS_LastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_FirstNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_FirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_FirstNull()
            Me(Me.tablesuspects.SUS_FirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_MiddleNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_MiddleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_MiddleNull()
            Me(Me.tablesuspects.SUS_MiddleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_DOBNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_DOBNull()
            Me(Me.tablesuspects.SUS_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_SSNNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_SSNNull()
            Me(Me.tablesuspects.SUS_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_HGTNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_HGTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_HGTNull()
            Me(Me.tablesuspects.SUS_HGTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_WGTNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_WGTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_WGTNull()
            Me(Me.tablesuspects.SUS_WGTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUS_AddressNull() As Boolean
            Return Me.IsNull(Me.tablesuspects.SUS_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUS_AddressNull()
            Me(Me.tablesuspects.SUS_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
