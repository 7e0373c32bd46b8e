' Defines a typed DataSet with two tables: a keyword table keyed by its keyword string, and a
' contacts table of seventeen columns keyed by Contact_Name. Each table builds its columns in
' InitClass when constructed, or looks them up by name in InitVars after cloning or
' deserialization, and caches them in fields that the typed members rely on. Rows are created
' through NewRow, which calls NewRowFromBuilder, so every row is the typed row class that the
' casts throughout the file expect. Base row events are passed on as typed events.
' GetTypedTableSchema describes a table to XML serialization and adds the dataset's schema to the
' schema set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContactkeywordDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Adds a row that was built earlier, normally with NewContactkeywordRow. Rows.Add checks
        ''' the keyword constraints from InitClass, so a Nothing or duplicate keyword throws and the
        ''' row stays detached. A row that belongs to another table is also rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContactkeywordRow(ByVal row As ContactkeywordRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills a new row positionally, then attaches it. The array order must match the column
        ''' order fixed in InitClass: keyword, ContKey_IsNew, ContKey_Stamp. For example,
        ''' AddContactkeywordRow("alpha", True, "s1") returns an attached row whose keyword is
        ''' "alpha". A second call with "alpha" throws at Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContactkeywordRow(ByVal keyword As String, ByVal ContKey_IsNew As Boolean, ByVal ContKey_Stamp As String) As ContactkeywordRow
            ' The cast holds because NewRow creates rows through NewRowFromBuilder.
            Dim rowContactkeywordRow As ContactkeywordRow = CType(Me.NewRow,ContactkeywordRow)
            Dim columnValuesArray() As Object = New Object() {keyword, ContKey_IsNew, ContKey_Stamp}
            ' The values are set while the row is still detached, so constraint checks on the
            ' table happen only at the Rows.Add below.
            rowContactkeywordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContactkeywordRow)
            Return rowContactkeywordRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches by primary key. The key exists only because the UniqueConstraint in
        ''' InitClass is created with isPrimaryKey True. The method returns Nothing when no row has
        ''' that keyword.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBykeyword(ByVal keyword As String) As ContactkeywordRow
            Return CType(Me.Rows.Find(New Object() {keyword}),ContactkeywordRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the DataRow objects in Rows, which are typed rows. Rows still holds rows in
        ''' the Deleted state until changes are accepted, and reading their fields throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into an instance made by CreateInstance, which makes the
        ''' cast valid. InitVars then points the cached column fields at the clone's own columns, so
        ''' the typed accessors work on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContactkeywordDataTable = CType(MyBase.Clone,ContactkeywordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base-class copy operations call this, so they produce this typed table instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Dim t As ContactkeywordDataTable = New ContactkeywordDataTable
            Return t
        End Function
        
        ''' <summary>
        ''' Binds the column fields to columns already present in Columns, looking them up by name.
        ''' A name that is not found leaves its field Nothing. The names must stay in step with
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnkeyword = MyBase.Columns("keyword")
            Me.columnContKey_IsNew = MyBase.Columns("ContKey_IsNew")
            Me.columnContKey_Stamp = MyBase.Columns("ContKey_Stamp")
        End Sub
        
        ''' <summary>
        ''' Builds the schema. The order of the Columns.Add calls fixes the positions that the
        ''' ItemArray in AddContactkeywordRow depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnkeyword = New Global.System.Data.DataColumn("keyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkeyword)
            Me.columnContKey_IsNew = New Global.System.Data.DataColumn("ContKey_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContKey_IsNew)
            Me.columnContKey_Stamp = New Global.System.Data.DataColumn("ContKey_Stamp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContKey_Stamp)
            ' Passing True makes keyword the primary key, which FindBykeyword needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnkeyword}, true))
            ' With AllowDBNull False, a row whose keyword is Nothing or DBNull cannot be added.
            Me.columnkeyword.AllowDBNull = false
            Me.columnkeyword.Unique = true
            ' Keyword values are limited to 50 characters.
            Me.columnkeyword.MaxLength = 50
            ' ContKey_Stamp is stored as a string here, also limited to 50 characters.
            ' ContKey_IsNew is Boolean, so it has no length limit.
            Me.columnContKey_Stamp.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row holding default values. It is not in Rows, and Find cannot see
        ''' it, until it is passed to AddContactkeywordRow. Its keyword must be set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContactkeywordRow() As ContactkeywordRow
            Return CType(Me.NewRow,ContactkeywordRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this. Returning the typed row here is what makes every CType to
        ''' ContactkeywordRow in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContactkeywordRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it builds row arrays,
        ''' for example for Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContactkeywordRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so plain RowChanged handlers see the change before typed
        ''' handlers. The hidden event field is tested so that no event-args object is created when
        ''' nobody is listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContactkeywordRowChangedEvent) Is Nothing) Then
                RaiseEvent ContactkeywordRowChanged(Me, New ContactkeywordRowChangeEvent(CType(e.Row,ContactkeywordRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the proposed change is applied. Typed handlers get the same row and
        ''' DataRowAction as the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContactkeywordRowChangingEvent) Is Nothing) Then
                RaiseEvent ContactkeywordRowChanging(Me, New ContactkeywordRowChangeEvent(CType(e.Row,ContactkeywordRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted. At that point its current field values can
        ''' no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContactkeywordRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContactkeywordRowDeleted(Me, New ContactkeywordRowChangeEvent(CType(e.Row,ContactkeywordRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContactkeywordRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContactkeywordRowDeleting(Me, New ContactkeywordRowChangeEvent(CType(e.Row,ContactkeywordRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change immediately, so no pending deletion
        ''' is kept for a later update. Calling Delete on the row keeps one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContactkeywordRow(ByVal row As ContactkeywordRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. The sequence allows any number of elements
        ''' from the XML Schema namespace, followed by a required element from the diffgram
        ''' namespace. Fixed attributes record the dataset namespace and the table type name. The
        ''' method also makes sure the dataset's own schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new dataset instance is created only to read its Namespace and schema.
            Dim ds As WELDEFENDataSet = New WELDEFENDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means the element may repeat without limit.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires the diffgram element exactly
            ' once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ContactkeywordDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable gives the dataset's schema. Its TargetNamespace decides where
            ' the schema goes in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already has schemas for that namespace, each one is compared byte for byte
            ' with this schema. An identical one means the type can be returned without adding a
            ' second copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused as the reference for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so each candidate is written from the start and
                        ' not appended after the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so only equal-length pairs
                        ' are read byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step. The loop stops when s1 is used up or a
                            ' pair of bytes differs. For example, with length 4 and a difference
                            ' at the second byte, it stops with Position 2.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An exact match leaves s1.Position equal to s1.Length.
                            If (s1.Position = s1.Length) Then
                                ' The Finally block still closes both streams before this early
                                ' return completes.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens on every exit from the Try: a match, a finished loop, or an
                    ' exception while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no byte-identical one. The
            ' dataset schema is added even if a different schema for the same namespace already
            ' exists.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class contactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields cached by InitClass or InitVars and returned by the typed column
        ''' properties below. They are Nothing until one of those two methods has run.
        ''' </summary>
        Private columnContact_Name As Global.System.Data.DataColumn
        
        Private columnContact_HomePhone As Global.System.Data.DataColumn
        
        Private columnContact_WorkPhone As Global.System.Data.DataColumn
        
        Private columnContact_Cell As Global.System.Data.DataColumn
        
        Private columnContact_Fax As Global.System.Data.DataColumn
        
        Private columnContact_Keyword As Global.System.Data.DataColumn
        
        Private columnContact_Address As Global.System.Data.DataColumn
        
        Private columnContact_City As Global.System.Data.DataColumn
        
        Private columnContact_State As Global.System.Data.DataColumn
        
        Private columnContact_Zip As Global.System.Data.DataColumn
        
        Private columnContact_Notes As Global.System.Data.DataColumn
        
        Private columnContact_Cname1 As Global.System.Data.DataColumn
        
        Private columnContact_Cname2 As Global.System.Data.DataColumn
        
        Private columnContact_Handler As Global.System.Data.DataColumn
        
        Private columnContact_Email As Global.System.Data.DataColumn
        
        Private columnContact_IsNew As Global.System.Data.DataColumn
        
        Private columnContact_Stamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table "contacts" and builds its columns. InitClass runs between BeginInit and
        ''' EndInit, so the table is in initialization mode while its schema is set up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "contacts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without creating any columns.
        ''' CaseSensitive, Locale and Namespace are copied only when the source table differs from
        ''' its own DataSet; otherwise they are left at their defaults. table.DataSet is read
        ''' directly, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, not as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data. InitVars then binds the
        ''' cached fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field set in InitClass or InitVars, and gives Nothing
        ''' if neither has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_HomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_WorkPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_WorkPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Cell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_KeywordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Keyword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_Cname1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Cname1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_Cname2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Cname2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Stamp
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
        ''' Browsable False hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) works. Valid indexes run from 0 to Count - 1, and others
        ''' throw from Rows. The cast holds because rows come from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As contactsRow
            Get
                Return CType(Me.Rows(index),contactsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised from the OnRow overrides only after the matching base event.
        ''' </summary>
        Public Event contactsRowChanging As contactsRowChangeEventHandler
        
        Public Event contactsRowChanged As contactsRowChangeEventHandler
        
        Public Event contactsRowDeleting As contactsRowChangeEventHandler
        
        Public Event contactsRowDeleted As contactsRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add enforces the unique, non-null Contact_Name, so a duplicate or missing name
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcontactsRow(ByVal row As contactsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The seventeen values are placed by position, in the InitClass column order from
        ''' Contact_Name to Contact_Stamp. Contact_Stamp is a Date in this table, while
        ''' ContKey_Stamp is a string. For example, passing "Ann" first yields a row that
        ''' FindByContact_Name("Ann") returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcontactsRow(ByVal Contact_Name As String, ByVal Contact_HomePhone As String, ByVal Contact_WorkPhone As String, ByVal Contact_Cell As String, ByVal Contact_Fax As String, ByVal Contact_Keyword As String, ByVal Contact_Address As String, ByVal Contact_City As String, ByVal Contact_State As String, ByVal Contact_Zip As String, ByVal Contact_Notes As String, ByVal Contact_Cname1 As String, ByVal Contact_Cname2 As String, ByVal Contact_Handler As String, ByVal Contact_Email As String, ByVal Contact_IsNew As Boolean, ByVal Contact_Stamp As Date) As contactsRow
            Dim rowcontactsRow As contactsRow = CType(Me.NewRow,contactsRow)
            Dim columnValuesArray() As Object = New Object() {Contact_Name, Contact_HomePhone, Contact_WorkPhone, Contact_Cell, Contact_Fax, Contact_Keyword, Contact_Address, Contact_City, Contact_State, Contact_Zip, Contact_Notes, Contact_Cname1, Contact_Cname2, Contact_Handler, Contact_Email, Contact_IsNew, Contact_Stamp}
            rowcontactsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcontactsRow)
            Return rowcontactsRow
        End Function
        
        ''' <summary>
        ''' Relies on Contact_Name being the primary key, set in InitClass. Returns Nothing when no
        ''' row has that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContact_Name(ByVal Contact_Name As String) As contactsRow
            Return CType(Me.Rows.Find(New Object() {Contact_Name}),contactsRow)
        End Function
        
        ''' <summary>
        ''' Same enumeration as the keyword table: it includes rows still marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars re-binds the cached fields so the clone's typed column properties return the
        ''' clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As contactsDataTable = CType(MyBase.Clone,contactsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base-class copying create a contactsDataTable, which keeps the cast in Clone valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Dim t As contactsDataTable = New contactsDataTable
            Return t
        End Function
        
        ''' <summary>
        ''' Each lookup name must match the one used in InitClass. A mismatch leaves that field
        ''' Nothing and breaks its typed property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContact_Name = MyBase.Columns("Contact_Name")
            Me.columnContact_HomePhone = MyBase.Columns("Contact_HomePhone")
            Me.columnContact_WorkPhone = MyBase.Columns("Contact_WorkPhone")
            Me.columnContact_Cell = MyBase.Columns("Contact_Cell")
            Me.columnContact_Fax = MyBase.Columns("Contact_Fax")
            Me.columnContact_Keyword = MyBase.Columns("Contact_Keyword")
            Me.columnContact_Address = MyBase.Columns("Contact_Address")
            Me.columnContact_City = MyBase.Columns("Contact_City")
            Me.columnContact_State = MyBase.Columns("Contact_State")
            Me.columnContact_Zip = MyBase.Columns("Contact_Zip")
            Me.columnContact_Notes = MyBase.Columns("Contact_Notes")
            Me.columnContact_Cname1 = MyBase.Columns("Contact_Cname1")
            Me.columnContact_Cname2 = MyBase.Columns("Contact_Cname2")
            Me.columnContact_Handler = MyBase.Columns("Contact_Handler")
            Me.columnContact_Email = MyBase.Columns("Contact_Email")
            Me.columnContact_IsNew = MyBase.Columns("Contact_IsNew")
            Me.columnContact_Stamp = MyBase.Columns("Contact_Stamp")
        End Sub
        
        ''' <summary>
        ''' Column order here fixes the positions AddcontactsRow fills. Every column except
        ''' Contact_IsNew and Contact_Stamp is a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContact_Name = New Global.System.Data.DataColumn("Contact_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Name)
            Me.columnContact_HomePhone = New Global.System.Data.DataColumn("Contact_HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_HomePhone)
            Me.columnContact_WorkPhone = New Global.System.Data.DataColumn("Contact_WorkPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_WorkPhone)
            Me.columnContact_Cell = New Global.System.Data.DataColumn("Contact_Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Cell)
            Me.columnContact_Fax = New Global.System.Data.DataColumn("Contact_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Fax)
            Me.columnContact_Keyword = New Global.System.Data.DataColumn("Contact_Keyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Keyword)
            Me.columnContact_Address = New Global.System.Data.DataColumn("Contact_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Address)
            Me.columnContact_City = New Global.System.Data.DataColumn("Contact_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_City)
            Me.columnContact_State = New Global.System.Data.DataColumn("Contact_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_State)
            Me.columnContact_Zip = New Global.System.Data.DataColumn("Contact_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Zip)
            Me.columnContact_Notes = New Global.System.Data.DataColumn("Contact_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Notes)
            Me.columnContact_Cname1 = New Global.System.Data.DataColumn("Contact_Cname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Cname1)
            Me.columnContact_Cname2 = New Global.System.Data.DataColumn("Contact_Cname2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Cname2)
            Me.columnContact_Handler = New Global.System.Data.DataColumn("Contact_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Handler)
            Me.columnContact_Email = New Global.System.Data.DataColumn("Contact_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Email)
            Me.columnContact_IsNew = New Global.System.Data.DataColumn("Contact_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_IsNew)
            ' Contact_Stamp holds a Date, so no MaxLength is set for it, and it can be compared as
            ' a date.
            Me.columnContact_Stamp = New Global.System.Data.DataColumn("Contact_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Stamp)
            ' isPrimaryKey True makes Contact_Name the key that FindByContact_Name searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContact_Name}, true))
            ' A contact without a name cannot be added.
            Me.columnContact_Name.AllowDBNull = false
            Me.columnContact_Name.Unique = true
            Me.columnContact_Name.MaxLength = 50
            Me.columnContact_HomePhone.MaxLength = 50
            Me.columnContact_WorkPhone.MaxLength = 50
            Me.columnContact_Cell.MaxLength = 50
            Me.columnContact_Fax.MaxLength = 50
            Me.columnContact_Keyword.MaxLength = 50
            Me.columnContact_Address.MaxLength = 50
            Me.columnContact_City.MaxLength = 50
            Me.columnContact_State.MaxLength = 50
            Me.columnContact_Zip.MaxLength = 50
            ' Contact_Notes gets a far larger limit than the other text columns, which all stop at
            ' 50 characters.
            Me.columnContact_Notes.MaxLength = 536870910
            Me.columnContact_Cname1.MaxLength = 50
            Me.columnContact_Cname2.MaxLength = 50
            Me.columnContact_Handler.MaxLength = 50
            Me.columnContact_Email.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached contactsRow to fill in before AddcontactsRow. Contact_Name must be
        ''' set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcontactsRow() As contactsRow
            Return CType(Me.NewRow,contactsRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row in the table is a contactsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New contactsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table the row class to use when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(contactsRow)
        End Function
        
        ''' <summary>
        ''' Plain handlers run first. The typed event is raised only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.contactsRowChangedEvent) Is Nothing) Then
                RaiseEvent contactsRowChanged(Me, New contactsRowChangeEvent(CType(e.Row,contactsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, with the same row and action as the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.contactsRowChangingEvent) Is Nothing) Then
                RaiseEvent contactsRowChanging(Me, New contactsRowChangeEvent(CType(e.Row,contactsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. By then the row's current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.contactsRowDeletedEvent) Is Nothing) Then
                RaiseEvent contactsRowDeleted(Me, New contactsRowChangeEvent(CType(e.Row,contactsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the contact's fields are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.contactsRowDeletingEvent) Is Nothing) Then
                RaiseEvent contactsRowDeleting(Me, New contactsRowChangeEvent(CType(e.Row,contactsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal at once, so no pending deletion remains for a
        ''' later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecontactsRow(ByVal row As contactsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
