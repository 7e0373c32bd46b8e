' The piece of DsNameBase that sat between DsNameBase.AddressAndTblMainTables.Designer.vb and
' DsNameBase.PhoneAndTblAgencyTables.Designer.vb: the tail of tblMainDataTable, the whole EmployersDataTable
' and the head of PhoneDataTable (its column fields, InitClass and the rest are in
' DsNameBase.PhoneAndTblAgencyTables.Designer.vb).

Partial Public Class DsNameBase
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMainDataTable
        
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
            attribute2.FixedValue = "tblMainDataTable"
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
    Partial Public Class EmployersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnEmployer_ID As Global.System.Data.DataColumn

        Private columnEmployer_Name As Global.System.Data.DataColumn

        Private columnEmployer_Address As Global.System.Data.DataColumn

        Private columnEmployer_City As Global.System.Data.DataColumn

        Private columnEmployer_State As Global.System.Data.DataColumn

        Private columnEmployer_Zip As Global.System.Data.DataColumn

        Private columnEmployer_Phone As Global.System.Data.DataColumn

        Private columnEmployer_Type As Global.System.Data.DataColumn

        Private columnMain_ID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Employers"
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
        Public ReadOnly Property Employer_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Employer_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Employer_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_Address
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Employer_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_City
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Employer_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_State
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Employer_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_Zip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Employer_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_Phone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Employer_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployer_Type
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployersRow
            Get
                Return CType(Me.Rows(index),EmployersRow)
            End Get
        End Property

        Public Event EmployersRowChanging As EmployersRowChangeEventHandler

        Public Event EmployersRowChanged As EmployersRowChangeEventHandler

        Public Event EmployersRowDeleting As EmployersRowChangeEventHandler

        Public Event EmployersRowDeleted As EmployersRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployersRow(ByVal row As EmployersRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployersRow(ByVal Employer_ID As String, ByVal Employer_Name As String, ByVal Employer_Address As String, ByVal Employer_City As String, ByVal Employer_State As String, ByVal Employer_Zip As String, ByVal Employer_Phone As String, ByVal Employer_Type As String, ByVal parenttblMainRowBytblMainEmployers As tblMainRow) As EmployersRow
            Dim rowEmployersRow As EmployersRow = CType(Me.NewRow,EmployersRow)
            Dim columnValuesArray() As Object = New Object() {Employer_ID, Employer_Name, Employer_Address, Employer_City, Employer_State, Employer_Zip, Employer_Phone, Employer_Type, Nothing}
            If (Not (parenttblMainRowBytblMainEmployers) Is Nothing) Then
                columnValuesArray(8) = parenttblMainRowBytblMainEmployers(0)
            End If
            rowEmployersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployersRow)
            Return rowEmployersRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEmployer_ID(ByVal Employer_ID As String) As EmployersRow
            Return CType(Me.Rows.Find(New Object() {Employer_ID}),EmployersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployersDataTable = CType(MyBase.Clone,EmployersDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployersDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmployer_ID = MyBase.Columns("Employer_ID")
            Me.columnEmployer_Name = MyBase.Columns("Employer_Name")
            Me.columnEmployer_Address = MyBase.Columns("Employer_Address")
            Me.columnEmployer_City = MyBase.Columns("Employer_City")
            Me.columnEmployer_State = MyBase.Columns("Employer_State")
            Me.columnEmployer_Zip = MyBase.Columns("Employer_Zip")
            Me.columnEmployer_Phone = MyBase.Columns("Employer_Phone")
            Me.columnEmployer_Type = MyBase.Columns("Employer_Type")
            Me.columnMain_ID = MyBase.Columns("Main_ID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmployer_ID = New Global.System.Data.DataColumn("Employer_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_ID)
            Me.columnEmployer_Name = New Global.System.Data.DataColumn("Employer_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_Name)
            Me.columnEmployer_Address = New Global.System.Data.DataColumn("Employer_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_Address)
            Me.columnEmployer_City = New Global.System.Data.DataColumn("Employer_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_City)
            Me.columnEmployer_State = New Global.System.Data.DataColumn("Employer_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_State)
            Me.columnEmployer_Zip = New Global.System.Data.DataColumn("Employer_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_Zip)
            Me.columnEmployer_Phone = New Global.System.Data.DataColumn("Employer_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_Phone)
            Me.columnEmployer_Type = New Global.System.Data.DataColumn("Employer_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployer_Type)
            Me.columnMain_ID = New Global.System.Data.DataColumn("Main_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmployer_ID}, true))
            Me.columnEmployer_ID.AllowDBNull = false
            Me.columnEmployer_ID.Unique = true
            Me.columnEmployer_ID.MaxLength = 50
            Me.columnEmployer_Name.MaxLength = 50
            Me.columnEmployer_Address.MaxLength = 100
            Me.columnEmployer_City.MaxLength = 35
            Me.columnEmployer_State.MaxLength = 2
            Me.columnEmployer_Zip.MaxLength = 10
            Me.columnEmployer_Phone.MaxLength = 20
            Me.columnEmployer_Type.MaxLength = 20
            Me.columnMain_ID.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployersRow() As EmployersRow
            Return CType(Me.NewRow,EmployersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployersRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmployersRowChangedEvent) Is Nothing) Then
                RaiseEvent EmployersRowChanged(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmployersRowChangingEvent) Is Nothing) Then
                RaiseEvent EmployersRowChanging(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmployersRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmployersRowDeleted(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmployersRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmployersRowDeleting(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployersRow(ByVal row As EmployersRow)
            Me.Rows.Remove(row)
        End Sub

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
            attribute2.FixedValue = "EmployersDataTable"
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
    Partial Public Class PhoneDataTable
        Inherits Global.System.Data.DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Phone"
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
        Public ReadOnly Property Phone_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_Id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_Number
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone_ListTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_ListType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_Stamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PhoneRow
            Get
                Return CType(Me.Rows(index),PhoneRow)
            End Get
        End Property

        Public Event PhoneRowChanging As PhoneRowChangeEventHandler

        Public Event PhoneRowChanged As PhoneRowChangeEventHandler

        Public Event PhoneRowDeleting As PhoneRowChangeEventHandler

        Public Event PhoneRowDeleted As PhoneRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPhoneRow(ByVal row As PhoneRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPhoneRow(ByVal Phone_Id As String, ByVal Phone_Number As String, ByVal Phone_ListType As String, ByVal Phone_Stamp As Date, ByVal parenttblMainRowBytblMainPhone As tblMainRow) As PhoneRow
            Dim rowPhoneRow As PhoneRow = CType(Me.NewRow,PhoneRow)
            Dim columnValuesArray() As Object = New Object() {Phone_Id, Phone_Number, Phone_ListType, Phone_Stamp, Nothing}
            If (Not (parenttblMainRowBytblMainPhone) Is Nothing) Then
                columnValuesArray(4) = parenttblMainRowBytblMainPhone(0)
            End If
            rowPhoneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPhoneRow)
            Return rowPhoneRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPhone_Id(ByVal Phone_Id As String) As PhoneRow
            Return CType(Me.Rows.Find(New Object() {Phone_Id}),PhoneRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PhoneDataTable = CType(MyBase.Clone,PhoneDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PhoneDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPhone_Id = MyBase.Columns("Phone_Id")
            Me.columnPhone_Number = MyBase.Columns("Phone_Number")
            Me.columnPhone_ListType = MyBase.Columns("Phone_ListType")
            Me.columnPhone_Stamp = MyBase.Columns("Phone_Stamp")
            Me.columnMain_Id = MyBase.Columns("Main_Id")
        End Sub

    End Class
    
End Class
