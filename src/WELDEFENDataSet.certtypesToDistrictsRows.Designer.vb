Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class certtypesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This getter has no Try block, and the row has no IsCertType_IDNull or
        ''' SetCertType_IDNull, so the column is read as if it always holds a value. A DBNull here
        ''' surfaces as a plain InvalidCastException, not a StrongTypingException. Like every member
        ''' marked DebuggerNonUserCode, it is stepped over by the debugger.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertType_ID() As String
            Get
                Return CType(Me(Me.tablecerttypes.CertType_IDColumn),String)
            End Get
            Set
                Me(Me.tablecerttypes.CertType_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertType_Type() As String
            Get
                ' CType on a DBNull value raises InvalidCastException. It is caught here only to
                ' be rethrown as StrongTypingException, which names the column and table and keeps
                ' the original as the inner exception. Call IsCertType_TypeNull first whenever the
                ' column may be empty.
                Try 
                    Return CType(Me(Me.tablecerttypes.CertType_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertType_Type' in table 'certtypes' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes through the row indexer, which checks the column's own rules:
                ' type, read-only, null and length. That check can throw, and a successful write
                ' raises the table's column change events.
                Me(Me.tablecerttypes.CertType_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cert_ID() As String
            Get
                ' Only InvalidCastException is caught. On a deleted row the indexer throws
                ' DeletedRowInaccessibleException first, and that reaches the caller unchanged.
                Try 
                    Return CType(Me(Me.tablecerttypes.Cert_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_ID' in table 'certtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerttypes.Cert_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertType_IsNew() As Boolean
            Get
                ' An empty column has no False default. A DBNull read throws, so
                ' IsCertType_IsNewNull is the only way to tell "unset" from False.
                Try 
                    Return CType(Me(Me.tablecerttypes.CertType_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertType_IsNew' in table 'certtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerttypes.CertType_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertType_Stamp() As Date
            Get
                Try 
                    ' An empty column has no DateTime.MinValue default. A DBNull read throws
                    ' instead, so test IsCertType_StampNull before reading.
                    Return CType(Me(Me.tablecerttypes.CertType_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertType_Stamp' in table 'certtypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecerttypes.CertType_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property certsRow() As certsRow
            Get
                ' The relation is looked up by the name "certs_certtypes" on every access, so
                ' renaming that relation in the schema breaks this property. The getter returns
                ' the matching certsRow, or Nothing when this row's key matches no parent.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("certs_certtypes")),certsRow)
            End Get
            Set
                ' Assigning a parent writes that row's key values into this row's child columns of
                ' the relation. The value must be a row of the relation's parent table, or
                ' SetParentRow throws.
                Me.SetParentRow(value, Me.Table.ParentRelations("certs_certtypes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertType_TypeNull() As Boolean
            ' IsNull tests the row's current value. The typed getter throws on an empty column
            ' rather than returning Nothing, so this check has to come first.
            Return Me.IsNull(Me.tablecerttypes.CertType_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertType_TypeNull()
            ' Convert.DBNull is the same value as DBNull.Value. Storing it marks the column empty,
            ' and it throws if the column does not allow nulls.
            Me(Me.tablecerttypes.CertType_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCert_IDNull() As Boolean
            Return Me.IsNull(Me.tablecerttypes.Cert_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCert_IDNull()
            Me(Me.tablecerttypes.Cert_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertType_IsNewNull() As Boolean
            Return Me.IsNull(Me.tablecerttypes.CertType_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertType_IsNewNull()
            Me(Me.tablecerttypes.CertType_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertType_StampNull() As Boolean
            Return Me.IsNull(Me.tablecerttypes.CertType_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertType_StampNull()
            Me(Me.tablecerttypes.CertType_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ContactkeywordRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' All Contactkeyword accessors go through this reference. The constructor sets it once
        ''' from Me.Table, and it does not change afterwards.
        ''' </summary>
        Private tableContactkeyword As ContactkeywordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The DataRowBuilder is supplied by the typed table when it creates a row. The
            ' constructor is Friend, so only code in this assembly can build one.
            MyBase.New(rb)
            ' Me.Table is only set once the base constructor has run, so the typed table reference
            ' must be taken after MyBase.New and never before it. The cast fails with
            ' InvalidCastException if the builder belongs to a table of another type.
            Me.tableContactkeyword = CType(Me.Table,ContactkeywordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property keyword() As String
            Get
                ' Like Contact_Name and districtID, keyword has no null wrapper and no Is/Set Null
                ' pair. A DBNull here throws InvalidCastException straight from CType.
                Return CType(Me(Me.tableContactkeyword.keywordColumn),String)
            End Get
            Set
                Me(Me.tableContactkeyword.keywordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContKey_IsNew() As Boolean
            Get
                Try 
                    ' With no default for an empty Boolean, read IsContKey_IsNewNull first, or
                    ' expect StrongTypingException.
                    Return CType(Me(Me.tableContactkeyword.ContKey_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContKey_IsNew' in table 'Contactkeyword' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactkeyword.ContKey_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContKey_Stamp() As String
            Get
                ' ContKey_Stamp is typed String, unlike the Date stamps in the other rows. This
                ' row reads and writes it as text and never converts it to a date.
                Try 
                    Return CType(Me(Me.tableContactkeyword.ContKey_StampColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContKey_Stamp' in table 'Contactkeyword' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactkeyword.ContKey_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContKey_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableContactkeyword.ContKey_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContKey_IsNewNull()
            ' This clears the flag to DBNull, which IsContKey_IsNewNull then reports as True. It
            ' is not the same as storing False.
            Me(Me.tableContactkeyword.ContKey_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContKey_StampNull() As Boolean
            Return Me.IsNull(Me.tableContactkeyword.ContKey_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContKey_StampNull()
            Me(Me.tableContactkeyword.ContKey_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class contactsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' All contacts accessors read through this typed reference, which is bound to the table
        ''' that created the row.
        ''' </summary>
        Private tablecontacts As contactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This must follow MyBase.New, because Me.Table is unset until the base constructor
            ' runs.
            Me.tablecontacts = CType(Me.Table,contactsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Name() As String
            Get
                ' Contact_Name is read without a Try block and has no Is/Set Null pair. A DBNull
                ' value throws InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tablecontacts.Contact_NameColumn),String)
            End Get
            Set
                Me(Me.tablecontacts.Contact_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_HomePhone() As String
            Get
                Try 
                    ' Every optional text field from here to Contact_Email follows the same rule.
                    ' An empty column throws StrongTypingException on read, so pair each read with
                    ' its IsContact_...Null test.
                    Return CType(Me(Me.tablecontacts.Contact_HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_HomePhone' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_HomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_WorkPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_WorkPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_WorkPhone' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_WorkPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Cell' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_CellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Fax' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Keyword() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_KeywordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Keyword' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_KeywordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Address' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_City() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_City' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_State() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_State' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Zip' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Notes' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Cname1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_Cname1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Cname1' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_Cname1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Cname2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_Cname2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Cname2' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_Cname2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Handler' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontacts.Contact_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Email' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_IsNew() As Boolean
            Get
                Try 
                    ' An empty Contact_IsNew throws on read instead of yielding False.
                    Return CType(Me(Me.tablecontacts.Contact_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_IsNew' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Stamp() As Date
            Get
                Try 
                    ' An empty Contact_Stamp throws on read instead of yielding a default date.
                    Return CType(Me(Me.tablecontacts.Contact_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Stamp' in table 'contacts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontacts.Contact_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_HomePhoneNull() As Boolean
            ' Each Is...Null below tests one column and each Set...Null stores DBNull in it.
            ' Setting a column to an empty string is different, because the matching Is...Null
            ' test then returns False.
            Return Me.IsNull(Me.tablecontacts.Contact_HomePhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_HomePhoneNull()
            ' This throws if the column is set not to allow nulls.
            Me(Me.tablecontacts.Contact_HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_WorkPhoneNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_WorkPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_WorkPhoneNull()
            Me(Me.tablecontacts.Contact_WorkPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_CellNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_CellNull()
            Me(Me.tablecontacts.Contact_CellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_FaxNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_FaxNull()
            Me(Me.tablecontacts.Contact_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_KeywordNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_KeywordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_KeywordNull()
            Me(Me.tablecontacts.Contact_KeywordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_AddressNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_AddressNull()
            Me(Me.tablecontacts.Contact_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_CityNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_CityNull()
            Me(Me.tablecontacts.Contact_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_StateNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_StateNull()
            Me(Me.tablecontacts.Contact_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_ZipNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_ZipNull()
            Me(Me.tablecontacts.Contact_ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_NotesNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_NotesNull()
            Me(Me.tablecontacts.Contact_NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_Cname1Null() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_Cname1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_Cname1Null()
            Me(Me.tablecontacts.Contact_Cname1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_Cname2Null() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_Cname2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_Cname2Null()
            Me(Me.tablecontacts.Contact_Cname2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_HandlerNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_HandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_HandlerNull()
            Me(Me.tablecontacts.Contact_HandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_EmailNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_EmailNull()
            Me(Me.tablecontacts.Contact_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_IsNewNull() As Boolean
            ' A True result here means the getter would throw, not that the flag is False.
            Return Me.IsNull(Me.tablecontacts.Contact_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_IsNewNull()
            Me(Me.tablecontacts.Contact_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_StampNull() As Boolean
            Return Me.IsNull(Me.tablecontacts.Contact_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_StampNull()
            Me(Me.tablecontacts.Contact_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class districtsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' All districts accessors read through this typed reference, taken once in the
        ''' constructor.
        ''' </summary>
        Private tabledistricts As districtsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This must run after MyBase.New, since the base constructor is what attaches the row
            ' to its table.
            Me.tabledistricts = CType(Me.Table,districtsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property districtID() As String
            Get
                ' districtID has no null wrapper and no Is/Set Null pair. A DBNull here throws
                ' InvalidCastException directly.
                Return CType(Me(Me.tabledistricts.districtIDColumn),String)
            End Get
            Set
                Me(Me.tabledistricts.districtIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property districtexpl() As String
            Get
                Try 
                    ' Test IsdistrictexplNull first, because an empty value throws
                    ' StrongTypingException rather than returning Nothing.
                    Return CType(Me(Me.tabledistricts.districtexplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'districtexpl' in table 'districts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledistricts.districtexplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dist_IsNew() As Boolean
            Get
                Try 
                    ' An empty Dist_IsNew throws instead of reading as False.
                    Return CType(Me(Me.tabledistricts.Dist_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dist_IsNew' in table 'districts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledistricts.Dist_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dist_Stamp() As Date
            Get
                Try 
                    ' An empty Dist_Stamp throws instead of reading as a default date.
                    Return CType(Me(Me.tabledistricts.Dist_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dist_Stamp' in table 'districts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledistricts.Dist_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdistrictexplNull() As Boolean
            ' Use this before reading districtexpl whenever the column may hold DBNull.
            Return Me.IsNull(Me.tabledistricts.districtexplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdistrictexplNull()
            ' This stores DBNull, which differs from an empty string: IsdistrictexplNull returns
            ' True only after this call.
            Me(Me.tabledistricts.districtexplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDist_IsNewNull() As Boolean
            Return Me.IsNull(Me.tabledistricts.Dist_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDist_IsNewNull()
            ' This clears the flag to DBNull, so IsDist_IsNewNull then returns True and the getter
            ' throws.
            Me(Me.tabledistricts.Dist_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDist_StampNull() As Boolean
            Return Me.IsNull(Me.tabledistricts.Dist_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDist_StampNull()
            ' After this call IsDist_StampNull returns True and reading Dist_Stamp throws
            ' StrongTypingException.
            Me(Me.tabledistricts.Dist_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
