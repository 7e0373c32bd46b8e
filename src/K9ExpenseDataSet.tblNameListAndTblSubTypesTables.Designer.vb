Option Strict Off
Option Explicit On

Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblNameListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNAME_ID As Global.System.Data.DataColumn
        
        Private columnNAME_PersonsName As Global.System.Data.DataColumn
        
        Private columnNAME_IDNumber As Global.System.Data.DataColumn
        
        Private columnNAME_Type As Global.System.Data.DataColumn
        
        Private columnNAME_Address1 As Global.System.Data.DataColumn
        
        Private columnNAME_DateCreated As Global.System.Data.DataColumn
        
        Private columnNAME_Customer As Global.System.Data.DataColumn
        
        Private columnNAME_PhoneNum As Global.System.Data.DataColumn
        
        Private columnNAME_Fax As Global.System.Data.DataColumn
        
        Private _columnNAME_E_mail As Global.System.Data.DataColumn
        
        Private columnNAME_URL As Global.System.Data.DataColumn
        
        Private columnNAME_ContactName As Global.System.Data.DataColumn
        
        Private columnNAME_Note As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNameList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_PersonsNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_PersonsName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_IDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_IDNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_Address1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_DateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_CustomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_Customer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_PhoneNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_PhoneNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _NAME_E_mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnNAME_E_mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_ContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_Note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNameListRow
            Get
                Return CType(Me.Rows(index),tblNameListRow)
            End Get
        End Property
        
        Public Event tblNameListRowChanging As tblNameListRowChangeEventHandler
        
        Public Event tblNameListRowChanged As tblNameListRowChangeEventHandler
        
        Public Event tblNameListRowDeleting As tblNameListRowChangeEventHandler
        
        Public Event tblNameListRowDeleted As tblNameListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblNameListRow(ByVal row As tblNameListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblNameListRow( _
                    ByVal NAME_PersonsName As String,  _
                    ByVal NAME_IDNumber As String,  _
                    ByVal NAME_Type As String,  _
                    ByVal NAME_Address1 As String,  _
                    ByVal NAME_DateCreated As Date,  _
                    ByVal NAME_Customer As Boolean,  _
                    ByVal NAME_PhoneNum As String,  _
                    ByVal NAME_Fax As String,  _
                    ByVal _NAME_E_mail As String,  _
                    ByVal NAME_URL As String,  _
                    ByVal NAME_ContactName As String,  _
                    ByVal NAME_Note As String) As tblNameListRow
            Dim rowtblNameListRow As tblNameListRow = CType(Me.NewRow,tblNameListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NAME_PersonsName, NAME_IDNumber, NAME_Type, NAME_Address1, NAME_DateCreated, NAME_Customer, NAME_PhoneNum, NAME_Fax, _NAME_E_mail, NAME_URL, NAME_ContactName, NAME_Note}
            rowtblNameListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNameListRow)
            Return rowtblNameListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNAME_ID(ByVal NAME_ID As Integer) As tblNameListRow
            Return CType(Me.Rows.Find(New Object() {NAME_ID}),tblNameListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNameListDataTable = CType(MyBase.Clone,tblNameListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNameListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNAME_ID = MyBase.Columns("NAME_ID")
            Me.columnNAME_PersonsName = MyBase.Columns("NAME_PersonsName")
            Me.columnNAME_IDNumber = MyBase.Columns("NAME_IDNumber")
            Me.columnNAME_Type = MyBase.Columns("NAME_Type")
            Me.columnNAME_Address1 = MyBase.Columns("NAME_Address1")
            Me.columnNAME_DateCreated = MyBase.Columns("NAME_DateCreated")
            Me.columnNAME_Customer = MyBase.Columns("NAME_Customer")
            Me.columnNAME_PhoneNum = MyBase.Columns("NAME_PhoneNum")
            Me.columnNAME_Fax = MyBase.Columns("NAME_Fax")
            Me._columnNAME_E_mail = MyBase.Columns("NAME_E-mail")
            Me.columnNAME_URL = MyBase.Columns("NAME_URL")
            Me.columnNAME_ContactName = MyBase.Columns("NAME_ContactName")
            Me.columnNAME_Note = MyBase.Columns("NAME_Note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNAME_ID = New Global.System.Data.DataColumn("NAME_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_ID)
            Me.columnNAME_PersonsName = New Global.System.Data.DataColumn("NAME_PersonsName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_PersonsName)
            Me.columnNAME_IDNumber = New Global.System.Data.DataColumn("NAME_IDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_IDNumber)
            Me.columnNAME_Type = New Global.System.Data.DataColumn("NAME_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_Type)
            Me.columnNAME_Address1 = New Global.System.Data.DataColumn("NAME_Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_Address1)
            Me.columnNAME_DateCreated = New Global.System.Data.DataColumn("NAME_DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_DateCreated)
            Me.columnNAME_Customer = New Global.System.Data.DataColumn("NAME_Customer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_Customer)
            Me.columnNAME_PhoneNum = New Global.System.Data.DataColumn("NAME_PhoneNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_PhoneNum)
            Me.columnNAME_Fax = New Global.System.Data.DataColumn("NAME_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_Fax)
            Me._columnNAME_E_mail = New Global.System.Data.DataColumn("NAME_E-mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNAME_E_mail.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNAME_E_mail")
            Me._columnNAME_E_mail.ExtendedProperties.Add("Generator_UserColumnName", "NAME_E-mail")
            MyBase.Columns.Add(Me._columnNAME_E_mail)
            Me.columnNAME_URL = New Global.System.Data.DataColumn("NAME_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_URL)
            Me.columnNAME_ContactName = New Global.System.Data.DataColumn("NAME_ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_ContactName)
            Me.columnNAME_Note = New Global.System.Data.DataColumn("NAME_Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_Note)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAME_ID}, true))
            Me.columnNAME_ID.AutoIncrement = true
            Me.columnNAME_ID.AutoIncrementSeed = -1
            Me.columnNAME_ID.AutoIncrementStep = -1
            Me.columnNAME_ID.AllowDBNull = false
            Me.columnNAME_ID.Unique = true
            Me.columnNAME_PersonsName.MaxLength = 35
            Me.columnNAME_IDNumber.MaxLength = 50
            Me.columnNAME_Type.MaxLength = 50
            Me.columnNAME_Address1.MaxLength = 255
            Me.columnNAME_PhoneNum.MaxLength = 20
            Me.columnNAME_Fax.MaxLength = 20
            Me._columnNAME_E_mail.MaxLength = 50
            Me.columnNAME_URL.MaxLength = 50
            Me.columnNAME_ContactName.MaxLength = 50
            Me.columnNAME_Note.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblNameListRow() As tblNameListRow
            Return CType(Me.NewRow,tblNameListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNameListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNameListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNameListRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNameListRowChanged(Me, New tblNameListRowChangeEvent(CType(e.Row,tblNameListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNameListRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNameListRowChanging(Me, New tblNameListRowChangeEvent(CType(e.Row,tblNameListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNameListRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNameListRowDeleted(Me, New tblNameListRowChangeEvent(CType(e.Row,tblNameListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNameListRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNameListRowDeleting(Me, New tblNameListRowChangeEvent(CType(e.Row,tblNameListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblNameListRow(ByVal row As tblNameListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As K9ExpenseDataSet = New K9ExpenseDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNameListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub tblNameListDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.NAME_PersonsNameColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSubTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSUBTYPE_ID As Global.System.Data.DataColumn
        
        Private columnSUBTYPE_Type As Global.System.Data.DataColumn
        
        Private columnSUBTYPE_Expl As Global.System.Data.DataColumn
        
        Private columnSUBTYPE_ParentID As Global.System.Data.DataColumn
        
        Private columnSUBTYPE_Deductable As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSubTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTYPE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTYPE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTYPE_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTYPE_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTYPE_ExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTYPE_Expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTYPE_ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTYPE_ParentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTYPE_DeductableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTYPE_Deductable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSubTypesRow
            Get
                Return CType(Me.Rows(index),tblSubTypesRow)
            End Get
        End Property
        
        Public Event tblSubTypesRowChanging As tblSubTypesRowChangeEventHandler
        
        Public Event tblSubTypesRowChanged As tblSubTypesRowChangeEventHandler
        
        Public Event tblSubTypesRowDeleting As tblSubTypesRowChangeEventHandler
        
        Public Event tblSubTypesRowDeleted As tblSubTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSubTypesRow(ByVal row As tblSubTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSubTypesRow(ByVal SUBTYPE_Type As String, ByVal SUBTYPE_Expl As String, ByVal SUBTYPE_ParentID As Integer, ByVal SUBTYPE_Deductable As Boolean) As tblSubTypesRow
            Dim rowtblSubTypesRow As tblSubTypesRow = CType(Me.NewRow,tblSubTypesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SUBTYPE_Type, SUBTYPE_Expl, SUBTYPE_ParentID, SUBTYPE_Deductable}
            rowtblSubTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSubTypesRow)
            Return rowtblSubTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySUBTYPE_ID(ByVal SUBTYPE_ID As Integer) As tblSubTypesRow
            Return CType(Me.Rows.Find(New Object() {SUBTYPE_ID}),tblSubTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSubTypesDataTable = CType(MyBase.Clone,tblSubTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSubTypesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSUBTYPE_ID = MyBase.Columns("SUBTYPE_ID")
            Me.columnSUBTYPE_Type = MyBase.Columns("SUBTYPE_Type")
            Me.columnSUBTYPE_Expl = MyBase.Columns("SUBTYPE_Expl")
            Me.columnSUBTYPE_ParentID = MyBase.Columns("SUBTYPE_ParentID")
            Me.columnSUBTYPE_Deductable = MyBase.Columns("SUBTYPE_Deductable")
        End Sub
        
    End Class
    
End Class
