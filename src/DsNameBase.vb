' Holds typed data tables for the dataset: tblNumTypes, keyed by an auto-incrementing integer, and
' tblVarNums, keyed by a caller-supplied string, with a Main_ID that can be filled from a parent
' tblMainRow; for tblFlags only its schema provider is present. Each of the two full tables builds
' its columns and primary-key constraint in InitClass when newly constructed, and re-binds its
' column fields with InitVars after deserialization or Clone, where the columns already exist. Row
' changes pass through the DataTable On* overrides, which re-raise them as typed events. The
' GetTypedTableSchema functions give XML serialization a complex type for a table and add the
' dataset's schema to the shared XmlSchemaSet unless an equal-looking copy is already there.
Partial Public Class DsNameBase
    Inherits Global.System.Data.DataSet
    
    Public Partial Class tblFlagsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Named by XmlSchemaProviderAttribute as the static source of this table's XML schema
        ''' type; it builds the type, then makes sure the set holds the dataset schema it refers to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsNameBase is created only to read its Namespace and its serializable
            ' schema; it is never returned or stored.
            Dim ds As DsNameBase = New DsNameBase()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, such
            ' as an inline schema, validated laxly.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element; MaxOccurs keeps its
            ' default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the type to the dataset's namespace, read from
            ' the throwaway instance.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName names the typed table class the XML maps to.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblFlagsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for this target namespace is a comparison
            ' needed; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused per candidate, so it is truncated first; leftover bytes
                        ' from a longer earlier schema would otherwise break the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without a byte scan.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left their positions at the
                            ' end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per test and stops when s1 is
                            ' exhausted or the bytes differ; for two 3-byte streams that differ at
                            ' the second byte, the loop exits with s1.Position at 2, short of
                            ' Length 3, so that candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaching Length is taken as a match; returning here skips
                            ' xs.Add so the schema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally runs on the early Return inside the loop as well as on
                    ' exceptions, so both streams are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; the type is returned
            ' in both cases.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Partial Class tblNumTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references are Nothing until InitClass (fresh table) or InitVars (deserialized or
        ''' cloned table) assigns them.
        ''' </summary>
        Private columnNumTypes_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the type-name column; same assignment rule as the ID field.
        ''' </summary>
        Private columnNumTypes_Type As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so columns and the key constraint are set up as
        ''' one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNumTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without creating columns. CaseSensitive,
        ''' Locale and Namespace are copied only where they differ from that table's DataSet, so the
        ''' rest keep following the dataset; a table with no DataSet throws a NullReferenceException
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the stream; InitVars then re-binds
        ''' the typed column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumTypes_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTypes_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumTypes_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTypes_Type
            End Get
        End Property
        
        ''' <summary>
        ''' Counts rows in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the index; this holds for rows created through this table, since
        ''' NewRowFromBuilder makes tblNumTypesRow instances, and an out-of-range index throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNumTypesRow
            Get
                Return CType(Me.Rows(index),tblNumTypesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On* overrides below, each after the matching
        ''' base handler has run.
        ''' </summary>
        Public Event tblNumTypesRowChanging As tblNumTypesRowChangeEventHandler
        
        Public Event tblNumTypesRowChanged As tblNumTypesRowChangeEventHandler
        
        Public Event tblNumTypesRowDeleting As tblNumTypesRowChangeEventHandler
        
        Public Event tblNumTypesRowDeleted As tblNumTypesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewtblNumTypesRow; a row that already belongs to a table is rejected
        ''' by the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblNumTypesRow(ByVal row As tblNumTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The ID slot is Nothing so the auto-increment column supplies it; with the default seed 0
        ''' and step 1, the first two rows added get IDs 0 and 1. A type string longer than 20
        ''' characters is rejected by the MaxLength set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblNumTypesRow(ByVal NumTypes_Type As String) As tblNumTypesRow
            Dim rowtblNumTypesRow As tblNumTypesRow = CType(Me.NewRow,tblNumTypesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NumTypes_Type}
            rowtblNumTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNumTypesRow)
            Return rowtblNumTypesRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because InitClass made NumTypes_ID the primary key; it returns Nothing
        ''' when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumTypes_ID(ByVal NumTypes_ID As Integer) As tblNumTypesRow
            Return CType(Me.Rows.Find(New Object() {NumTypes_ID}),tblNumTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance, so the cast succeeds; InitVars is
        ''' needed because the copy's columns are new objects and the inherited fields would still
        ''' be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNumTypesDataTable = CType(MyBase.Clone,tblNumTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone and Copy produce this typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNumTypesDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name, so renaming a column in InitClass without updating these names
        ''' leaves the field Nothing after deserialization or Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumTypes_ID = MyBase.Columns("NumTypes_ID")
            Me.columnNumTypes_Type = MyBase.Columns("NumTypes_Type")
        End Sub
        
        ''' <summary>
        ''' Columns are added before the constraint that references them; the constraint's True
        ''' argument makes NumTypes_ID the primary key, which FindByNumTypes_ID depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumTypes_ID = New Global.System.Data.DataColumn("NumTypes_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTypes_ID)
            Me.columnNumTypes_Type = New Global.System.Data.DataColumn("NumTypes_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTypes_Type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumTypes_ID}, true))
            ' Auto-increment plus AllowDBNull False means callers never supply the ID; Unique
            ' repeats what the primary-key constraint already enforces.
            Me.columnNumTypes_ID.AutoIncrement = true
            Me.columnNumTypes_ID.AllowDBNull = false
            Me.columnNumTypes_ID.Unique = true
            ' Values over 20 characters are rejected when set.
            Me.columnNumTypes_Type.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' The new row is detached until passed to AddtblNumTypesRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblNumTypesRow() As tblNumTypesRow
            Return CType(Me.NewRow,tblNumTypesRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow; producing typed rows here is what makes the casts in Item, the Add and
        ''' New methods and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNumTypesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class so the base table creates and checks rows of this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNumTypesRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first; the typed event fires only when a handler is attached,
        ''' wrapping the row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblNumTypesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblNumTypesRowChanged(Me, New tblNumTypesRowChangeEvent(CType(e.Row,tblNumTypesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied; a handler that throws here stops that change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblNumTypesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblNumTypesRowChanging(Me, New tblNumTypesRowChangeEvent(CType(e.Row,tblNumTypesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After deletion the row's current values can no longer be read, only its original
        ''' version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblNumTypesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblNumTypesRowDeleted(Me, New tblNumTypesRowChangeEvent(CType(e.Row,tblNumTypesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblNumTypesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblNumTypesRowDeleting(Me, New tblNumTypesRowChangeEvent(CType(e.Row,tblNumTypesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it deleted, so it is not kept as
        ''' a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblNumTypesRow(ByVal row As tblNumTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same procedure as the tblFlags version; only the tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsNameBase = New DsNameBase()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Identifies this table's class in the generated schema type.
            attribute2.FixedValue = "tblNumTypesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
            ' The dataset schema is added once per set; a later call that finds the matching copy
            ' returns before this line.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblVarNumsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' String key column; unlike tblNumTypes it has no auto-increment, so every row needs an
        ''' explicit value.
        ''' </summary>
        Private columnVarNums_ID As Global.System.Data.DataColumn
        
        Private columnVarNums_Number As Global.System.Data.DataColumn
        
        Private columnVarNums_Type As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the parent reference copied from a tblMainRow by AddtblVarNumsRow; no constraint
        ''' in this class checks it.
        ''' </summary>
        Private columnMain_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the four columns and the key constraint are
        ''' set up together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVarNums"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the table settings that differ from the source table's DataSet; the source
        ''' must belong to a DataSet or the comparisons throw.
        ''' </summary>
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
        
        ''' <summary>
        ''' Columns come back from the serialized data, so only the field re-binding in InitVars is
        ''' needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarNums_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarNums_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarNums_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarNums_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarNums_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarNums_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast holds for rows made by this table's NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVarNumsRow
            Get
                Return CType(Me.Rows(index),tblVarNumsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events fire from the On* overrides below only when a handler is attached.
        ''' </summary>
        Public Event tblVarNumsRowChanging As tblVarNumsRowChangeEventHandler
        
        Public Event tblVarNumsRowChanged As tblVarNumsRowChangeEventHandler
        
        Public Event tblVarNumsRowDeleting As tblVarNumsRowChangeEventHandler
        
        Public Event tblVarNumsRowDeleted As tblVarNumsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblVarNumsRow(ByVal row As tblVarNumsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The ID arrives as a string because this key is not generated. Main_ID, index 3, is taken
        ''' from the parent row's first column, so a parent whose first column holds "M1" yields
        ''' Main_ID "M1"; a Nothing parent leaves Main_ID null. A Nothing or duplicate VarNums_ID is
        ''' rejected on Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblVarNumsRow(ByVal VarNums_ID As String, ByVal VarNums_Number As String, ByVal VarNums_Type As String, ByVal parenttblMainRowBytblMaintblVarNums As tblMainRow) As tblVarNumsRow
            Dim rowtblVarNumsRow As tblVarNumsRow = CType(Me.NewRow,tblVarNumsRow)
            Dim columnValuesArray() As Object = New Object() {VarNums_ID, VarNums_Number, VarNums_Type, Nothing}
            If (Not (parenttblMainRowBytblMaintblVarNums) Is Nothing) Then
                columnValuesArray(3) = parenttblMainRowBytblMaintblVarNums(0)
            End If
            rowtblVarNumsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVarNumsRow)
            Return rowtblVarNumsRow
        End Function
        
        ''' <summary>
        ''' Searches the primary key set in InitClass and returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVarNums_ID(ByVal VarNums_ID As String) As tblVarNumsRow
            Return CType(Me.Rows.Find(New Object() {VarNums_ID}),tblVarNumsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars re-binds the four fields to the clone's own columns, which MyBase.Clone creates
        ''' through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblVarNumsDataTable = CType(MyBase.Clone,tblVarNumsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblVarNumsDataTable()
        End Function
        
        ''' <summary>
        ''' Name lookups must match the names used in InitClass or the typed column properties
        ''' return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVarNums_ID = MyBase.Columns("VarNums_ID")
            Me.columnVarNums_Number = MyBase.Columns("VarNums_Number")
            Me.columnVarNums_Type = MyBase.Columns("VarNums_Type")
            Me.columnMain_ID = MyBase.Columns("Main_ID")
        End Sub
        
        ''' <summary>
        ''' Columns are added in the order that AddtblVarNumsRow's value array assumes: ID, number,
        ''' type, then Main_ID at index 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVarNums_ID = New Global.System.Data.DataColumn("VarNums_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarNums_ID)
            Me.columnVarNums_Number = New Global.System.Data.DataColumn("VarNums_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarNums_Number)
            Me.columnVarNums_Type = New Global.System.Data.DataColumn("VarNums_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarNums_Type)
            Me.columnMain_ID = New Global.System.Data.DataColumn("Main_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_ID)
            ' The True argument makes VarNums_ID the primary key that FindByVarNums_ID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVarNums_ID}, true))
            Me.columnVarNums_ID.AllowDBNull = false
            Me.columnVarNums_ID.Unique = true
            ' Values longer than these limits (50, 30, 50 and 50 characters) are rejected when set
            ' on a row.
            Me.columnVarNums_ID.MaxLength = 50
            Me.columnVarNums_Number.MaxLength = 30
            Me.columnVarNums_Type.MaxLength = 50
            Me.columnMain_ID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblVarNumsRow() As tblVarNumsRow
            Return CType(Me.NewRow,tblVarNumsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVarNumsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVarNumsRow)
        End Function
        
        ''' <summary>
        ''' Base processing runs before the typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblVarNumsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblVarNumsRowChanged(Me, New tblVarNumsRowChangeEvent(CType(e.Row,tblVarNumsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed; an exception from a handler stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblVarNumsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblVarNumsRowChanging(Me, New tblVarNumsRowChangeEvent(CType(e.Row,tblVarNumsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblVarNumsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblVarNumsRowDeleted(Me, New tblVarNumsRowChangeEvent(CType(e.Row,tblVarNumsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row's values can still be read, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblVarNumsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblVarNumsRowDeleting(Me, New tblVarNumsRowChangeEvent(CType(e.Row,tblVarNumsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes and detaches the row right away rather than leaving it marked as deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblVarNumsRow(ByVal row As tblVarNumsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
