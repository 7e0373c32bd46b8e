Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageReportDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTngReport = New DsTngReport()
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
            attribute2.FixedValue = "UsageReportDataDataTable"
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
    Partial Public Class NameTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMain_ID As Global.System.Data.DataColumn
        
        Private columnMain_LastName As Global.System.Data.DataColumn
        
        Private columnMain_FirstName As Global.System.Data.DataColumn
        
        Private columnMain_DOB As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnMain_SSN As Global.System.Data.DataColumn
        
        Private columnMain_Gender As Global.System.Data.DataColumn
        
        Private columnMain_Hgt As Global.System.Data.DataColumn
        
        Private columnMain_Wgt As Global.System.Data.DataColumn
        
        Private columnMain_EyeColor As Global.System.Data.DataColumn
        
        Private columnMain_HairColor As Global.System.Data.DataColumn
        
        Private columnAddress_ID As Global.System.Data.DataColumn
        
        Private columnAddress_Address1 As Global.System.Data.DataColumn
        
        Private columnAddress_Address2 As Global.System.Data.DataColumn
        
        Private columnAddress_City As Global.System.Data.DataColumn
        
        Private columnAddress_State As Global.System.Data.DataColumn
        
        Private columnAddress_Zip As Global.System.Data.DataColumn
        
        Private columnAddress_Type As Global.System.Data.DataColumn
        
        Private columnAddress_Stamp As Global.System.Data.DataColumn
        
        Private columnAddress_Country As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnMain_MiddleName As Global.System.Data.DataColumn
        
        Private columnMain_Race As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NameTable"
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
        Public ReadOnly Property Main_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_LastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_FirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_DOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_Gender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_HgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_Hgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_WgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_Wgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_EyeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_EyeColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_HairColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_HairColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Address1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Address2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_MiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_RaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_Race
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NameTableRow
            Get
                Return CType(Me.Rows(index),NameTableRow)
            End Get
        End Property
        
        Public Event NameTableRowChanging As NameTableRowChangeEventHandler
        
        Public Event NameTableRowChanged As NameTableRowChangeEventHandler
        
        Public Event NameTableRowDeleting As NameTableRowChangeEventHandler
        
        Public Event NameTableRowDeleted As NameTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNameTableRow(ByVal row As NameTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNameTableRow( _
                    ByVal Main_ID As String,  _
                    ByVal Main_LastName As String,  _
                    ByVal Main_FirstName As String,  _
                    ByVal Main_DOB As Date,  _
                    ByVal Expr1 As Date,  _
                    ByVal Main_SSN As String,  _
                    ByVal Main_Gender As String,  _
                    ByVal Main_Hgt As String,  _
                    ByVal Main_Wgt As String,  _
                    ByVal Main_EyeColor As String,  _
                    ByVal Main_HairColor As String,  _
                    ByVal Address_ID As String,  _
                    ByVal Address_Address1 As String,  _
                    ByVal Address_Address2 As String,  _
                    ByVal Address_City As String,  _
                    ByVal Address_State As String,  _
                    ByVal Address_Zip As String,  _
                    ByVal Address_Type As String,  _
                    ByVal Address_Stamp As Date,  _
                    ByVal Address_Country As String,  _
                    ByVal Expr2 As String,  _
                    ByVal Main_MiddleName As String,  _
                    ByVal Main_Race As String) As NameTableRow
            Dim rowNameTableRow As NameTableRow = CType(Me.NewRow,NameTableRow)
            Dim columnValuesArray() As Object = New Object() {Main_ID, Main_LastName, Main_FirstName, Main_DOB, Expr1, Main_SSN, Main_Gender, Main_Hgt, Main_Wgt, Main_EyeColor, Main_HairColor, Address_ID, Address_Address1, Address_Address2, Address_City, Address_State, Address_Zip, Address_Type, Address_Stamp, Address_Country, Expr2, Main_MiddleName, Main_Race}
            rowNameTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNameTableRow)
            Return rowNameTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NameTableDataTable = CType(MyBase.Clone,NameTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NameTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMain_ID = MyBase.Columns("Main_ID")
            Me.columnMain_LastName = MyBase.Columns("Main_LastName")
            Me.columnMain_FirstName = MyBase.Columns("Main_FirstName")
            Me.columnMain_DOB = MyBase.Columns("Main_DOB")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnMain_SSN = MyBase.Columns("Main_SSN")
            Me.columnMain_Gender = MyBase.Columns("Main_Gender")
            Me.columnMain_Hgt = MyBase.Columns("Main_Hgt")
            Me.columnMain_Wgt = MyBase.Columns("Main_Wgt")
            Me.columnMain_EyeColor = MyBase.Columns("Main_EyeColor")
            Me.columnMain_HairColor = MyBase.Columns("Main_HairColor")
            Me.columnAddress_ID = MyBase.Columns("Address_ID")
            Me.columnAddress_Address1 = MyBase.Columns("Address_Address1")
            Me.columnAddress_Address2 = MyBase.Columns("Address_Address2")
            Me.columnAddress_City = MyBase.Columns("Address_City")
            Me.columnAddress_State = MyBase.Columns("Address_State")
            Me.columnAddress_Zip = MyBase.Columns("Address_Zip")
            Me.columnAddress_Type = MyBase.Columns("Address_Type")
            Me.columnAddress_Stamp = MyBase.Columns("Address_Stamp")
            Me.columnAddress_Country = MyBase.Columns("Address_Country")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnMain_MiddleName = MyBase.Columns("Main_MiddleName")
            Me.columnMain_Race = MyBase.Columns("Main_Race")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMain_ID = New Global.System.Data.DataColumn("Main_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_ID)
            Me.columnMain_LastName = New Global.System.Data.DataColumn("Main_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_LastName)
            Me.columnMain_FirstName = New Global.System.Data.DataColumn("Main_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_FirstName)
            Me.columnMain_DOB = New Global.System.Data.DataColumn("Main_DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_DOB)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnMain_SSN = New Global.System.Data.DataColumn("Main_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_SSN)
            Me.columnMain_Gender = New Global.System.Data.DataColumn("Main_Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_Gender)
            Me.columnMain_Hgt = New Global.System.Data.DataColumn("Main_Hgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_Hgt)
            Me.columnMain_Wgt = New Global.System.Data.DataColumn("Main_Wgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_Wgt)
            Me.columnMain_EyeColor = New Global.System.Data.DataColumn("Main_EyeColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_EyeColor)
            Me.columnMain_HairColor = New Global.System.Data.DataColumn("Main_HairColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_HairColor)
            Me.columnAddress_ID = New Global.System.Data.DataColumn("Address_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_ID)
            Me.columnAddress_Address1 = New Global.System.Data.DataColumn("Address_Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Address1)
            Me.columnAddress_Address2 = New Global.System.Data.DataColumn("Address_Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Address2)
            Me.columnAddress_City = New Global.System.Data.DataColumn("Address_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_City)
            Me.columnAddress_State = New Global.System.Data.DataColumn("Address_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_State)
            Me.columnAddress_Zip = New Global.System.Data.DataColumn("Address_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Zip)
            Me.columnAddress_Type = New Global.System.Data.DataColumn("Address_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Type)
            Me.columnAddress_Stamp = New Global.System.Data.DataColumn("Address_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Stamp)
            Me.columnAddress_Country = New Global.System.Data.DataColumn("Address_Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_Country)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnMain_MiddleName = New Global.System.Data.DataColumn("Main_MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_MiddleName)
            Me.columnMain_Race = New Global.System.Data.DataColumn("Main_Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_Race)
            Me.columnMain_ID.MaxLength = 50
            Me.columnMain_LastName.MaxLength = 35
            Me.columnMain_FirstName.MaxLength = 35
            Me.columnMain_SSN.MaxLength = 11
            Me.columnMain_Gender.MaxLength = 1
            Me.columnMain_Hgt.MaxLength = 5
            Me.columnMain_Wgt.MaxLength = 5
            Me.columnMain_EyeColor.MaxLength = 7
            Me.columnMain_HairColor.MaxLength = 7
            Me.columnAddress_ID.MaxLength = 50
            Me.columnAddress_Address1.MaxLength = 100
            Me.columnAddress_Address2.MaxLength = 100
            Me.columnAddress_City.MaxLength = 35
            Me.columnAddress_State.MaxLength = 2
            Me.columnAddress_Zip.MaxLength = 10
            Me.columnAddress_Type.MaxLength = 20
            Me.columnAddress_Country.MaxLength = 35
            Me.columnExpr2.MaxLength = 50
            Me.columnMain_MiddleName.MaxLength = 35
            Me.columnMain_Race.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNameTableRow() As NameTableRow
            Return CType(Me.NewRow,NameTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NameTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NameTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NameTableRowChangedEvent) Is Nothing) Then
                RaiseEvent NameTableRowChanged(Me, New NameTableRowChangeEvent(CType(e.Row,NameTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NameTableRowChangingEvent) Is Nothing) Then
                RaiseEvent NameTableRowChanging(Me, New NameTableRowChangeEvent(CType(e.Row,NameTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NameTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent NameTableRowDeleted(Me, New NameTableRowChangeEvent(CType(e.Row,NameTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NameTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent NameTableRowDeleting(Me, New NameTableRowChangeEvent(CType(e.Row,NameTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNameTableRow(ByVal row As NameTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTngReport = New DsTngReport()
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
            attribute2.FixedValue = "NameTableDataTable"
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
    
End Class
