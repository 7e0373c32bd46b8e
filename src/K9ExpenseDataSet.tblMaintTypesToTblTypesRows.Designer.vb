Option Strict Off
Option Explicit On

Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMaintTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaintTypes_TypeNull()
            Me(Me.tabletblMaintTypes.MaintTypes_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaintTypes_DefaultNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintTypes.MaintTypes_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaintTypes_DefaultNull()
            Me(Me.tabletblMaintTypes.MaintTypes_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMaintRemRows() As tblMaintRemRow()
            If (Me.Table.ChildRelations("{B14B1386-971B-4F66-8D62-5153EDBB36D5}") Is Nothing) Then
                Return New tblMaintRemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{B14B1386-971B-4F66-8D62-5153EDBB36D5}")),tblMaintRemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblNameListRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNameList As tblNameListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNameList = CType(Me.Table,tblNameListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_ID() As Integer
            Get
                Return CType(Me(Me.tabletblNameList.NAME_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNameList.NAME_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_PersonsName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_PersonsNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_PersonsName' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_PersonsNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_IDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_IDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_IDNumber' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_IDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_Type() As String
            Get
                If Me.IsNAME_TypeNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblNameList.NAME_TypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblNameList.NAME_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_Address1' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_DateCreated' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_Customer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_CustomerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_Customer' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_CustomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_PhoneNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_PhoneNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_PhoneNum' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_PhoneNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_Fax' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _NAME_E_mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList._NAME_E_mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_E-mail' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList._NAME_E_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_URL' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_ContactName' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNameList.NAME_NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_Note' in table 'tblNameList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNameList.NAME_NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_PersonsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_PersonsNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_PersonsNameNull()
            Me(Me.tabletblNameList.NAME_PersonsNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_IDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_IDNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_IDNumberNull()
            Me(Me.tabletblNameList.NAME_IDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_TypeNull()
            Me(Me.tabletblNameList.NAME_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_Address1Null() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_Address1Null()
            Me(Me.tabletblNameList.NAME_Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_DateCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_DateCreatedNull()
            Me(Me.tabletblNameList.NAME_DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_CustomerNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_CustomerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_CustomerNull()
            Me(Me.tabletblNameList.NAME_CustomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_PhoneNumNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_PhoneNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_PhoneNumNull()
            Me(Me.tabletblNameList.NAME_PhoneNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_FaxNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_FaxNull()
            Me(Me.tabletblNameList.NAME_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_NAME_E_mailNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList._NAME_E_mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_NAME_E_mailNull()
            Me(Me.tabletblNameList._NAME_E_mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_URLNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_URLNull()
            Me(Me.tabletblNameList.NAME_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_ContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_ContactNameNull()
            Me(Me.tabletblNameList.NAME_ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_NoteNull() As Boolean
            Return Me.IsNull(Me.tabletblNameList.NAME_NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_NoteNull()
            Me(Me.tabletblNameList.NAME_NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSubTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSubTypes As tblSubTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSubTypes = CType(Me.Table,tblSubTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTYPE_ID() As Integer
            Get
                Return CType(Me(Me.tabletblSubTypes.SUBTYPE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSubTypes.SUBTYPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTYPE_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSubTypes.SUBTYPE_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTYPE_Type' in table 'tblSubTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSubTypes.SUBTYPE_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTYPE_Expl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSubTypes.SUBTYPE_ExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTYPE_Expl' in table 'tblSubTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSubTypes.SUBTYPE_ExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTYPE_ParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSubTypes.SUBTYPE_ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTYPE_ParentID' in table 'tblSubTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSubTypes.SUBTYPE_ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTYPE_Deductable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSubTypes.SUBTYPE_DeductableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTYPE_Deductable' in table 'tblSubTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSubTypes.SUBTYPE_DeductableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTYPE_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblSubTypes.SUBTYPE_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTYPE_TypeNull()
            Me(Me.tabletblSubTypes.SUBTYPE_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTYPE_ExplNull() As Boolean
            Return Me.IsNull(Me.tabletblSubTypes.SUBTYPE_ExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTYPE_ExplNull()
            Me(Me.tabletblSubTypes.SUBTYPE_ExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTYPE_ParentIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSubTypes.SUBTYPE_ParentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTYPE_ParentIDNull()
            Me(Me.tabletblSubTypes.SUBTYPE_ParentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTYPE_DeductableNull() As Boolean
            Return Me.IsNull(Me.tabletblSubTypes.SUBTYPE_DeductableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTYPE_DeductableNull()
            Me(Me.tabletblSubTypes.SUBTYPE_DeductableColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTypes = CType(Me.Table,tblTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_ID() As Integer
            Get
                Return CType(Me(Me.tabletblTypes.TYPE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_Type' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_Expl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_ExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_Expl' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_ExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_Veh() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_VehColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_Veh' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_VehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_LineItem() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_LineItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_LineItem' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_LineItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_BudgetStart() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_BudgetStartColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_BudgetStart' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_BudgetStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_BudgetStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_BudgetStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_BudgetStartDate' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_BudgetStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_BudgetEndStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_BudgetEndStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_BudgetEndStart' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_BudgetEndStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_Active' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_IncOrExp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTypes.TYPE_IncOrExpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE_IncOrExp' in table 'tblTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypes.TYPE_IncOrExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_TypeNull()
            Me(Me.tabletblTypes.TYPE_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_ExplNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_ExplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_ExplNull()
            Me(Me.tabletblTypes.TYPE_ExplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_VehNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_VehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_VehNull()
            Me(Me.tabletblTypes.TYPE_VehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_LineItemNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_LineItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_LineItemNull()
            Me(Me.tabletblTypes.TYPE_LineItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_BudgetStartNull() As Boolean
            Return Me.IsNull(Me.tabletblTypes.TYPE_BudgetStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_BudgetStartNull()
            Me(Me.tabletblTypes.TYPE_BudgetStartColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
