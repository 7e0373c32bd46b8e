Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class suspectsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property SUS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_LastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Last
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_FirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_First
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_MiddleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Middle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_DOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_HGTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_HGT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_WGTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_WGT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_JailedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_JailedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_ArrestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Arrested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_ChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Charges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_DateOfOccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_DateOfOcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_HasParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_HasParent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Type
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As suspectsRow
            Get
                Return CType(Me.Rows(index),suspectsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsuspectsRow(ByVal row As suspectsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsuspectsRow(ByVal SUS_ID As String, ByVal SUS_Last As String, ByVal SUS_First As String, ByVal SUS_Middle As String, ByVal SUS_DOB As Date, ByVal SUS_SSN As String, ByVal SUS_HGT As String, ByVal SUS_WGT As String, ByVal SUS_Address As String, ByVal SUS_JailedAt As String, ByVal SUS_City As String, ByVal SUS_State As String, ByVal SUS_Zip As String, ByVal SUS_Phone As String, ByVal parentUSEMainRowByusagesuspects As USEMainRow, ByVal SUS_Arrested As String, ByVal SUS_Charges As String, ByVal SUS_DateOfOcc As Date, ByVal SUS_HasParent As Boolean, ByVal SUS_IsNew As Boolean, ByVal SUS_Stamp As Date, ByVal SUS_Type As String) As suspectsRow
            Dim rowsuspectsRow As suspectsRow = CType(Me.NewRow,suspectsRow)
            Dim columnValuesArray() As Object = New Object() {SUS_ID, SUS_Last, SUS_First, SUS_Middle, SUS_DOB, SUS_SSN, SUS_HGT, SUS_WGT, SUS_Address, SUS_JailedAt, SUS_City, SUS_State, SUS_Zip, SUS_Phone, Nothing, SUS_Arrested, SUS_Charges, SUS_DateOfOcc, SUS_HasParent, SUS_IsNew, SUS_Stamp, SUS_Type}
            If (Not (parentUSEMainRowByusagesuspects) Is Nothing) Then
                columnValuesArray(14) = parentUSEMainRowByusagesuspects(0)
            End If
            rowsuspectsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsuspectsRow)
            Return rowsuspectsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySUS_ID(ByVal SUS_ID As String) As suspectsRow
            Return CType(Me.Rows.Find(New Object() {SUS_ID}),suspectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As suspectsDataTable = CType(MyBase.Clone,suspectsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New suspectsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSUS_ID = MyBase.Columns("SUS_ID")
            Me.columnSUS_Last = MyBase.Columns("SUS_Last")
            Me.columnSUS_First = MyBase.Columns("SUS_First")
            Me.columnSUS_Middle = MyBase.Columns("SUS_Middle")
            Me.columnSUS_DOB = MyBase.Columns("SUS_DOB")
            Me.columnSUS_SSN = MyBase.Columns("SUS_SSN")
            Me.columnSUS_HGT = MyBase.Columns("SUS_HGT")
            Me.columnSUS_WGT = MyBase.Columns("SUS_WGT")
            Me.columnSUS_Address = MyBase.Columns("SUS_Address")
            Me.columnSUS_JailedAt = MyBase.Columns("SUS_JailedAt")
            Me.columnSUS_City = MyBase.Columns("SUS_City")
            Me.columnSUS_State = MyBase.Columns("SUS_State")
            Me.columnSUS_Zip = MyBase.Columns("SUS_Zip")
            Me.columnSUS_Phone = MyBase.Columns("SUS_Phone")
            Me.columnUSE_ID = MyBase.Columns("USE_ID")
            Me.columnSUS_Arrested = MyBase.Columns("SUS_Arrested")
            Me.columnSUS_Charges = MyBase.Columns("SUS_Charges")
            Me.columnSUS_DateOfOcc = MyBase.Columns("SUS_DateOfOcc")
            Me.columnSUS_HasParent = MyBase.Columns("SUS_HasParent")
            Me.columnSUS_IsNew = MyBase.Columns("SUS_IsNew")
            Me.columnSUS_Stamp = MyBase.Columns("SUS_Stamp")
            Me.columnSUS_Type = MyBase.Columns("SUS_Type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSUS_ID = New Global.System.Data.DataColumn("SUS_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_ID)
            Me.columnSUS_Last = New Global.System.Data.DataColumn("SUS_Last", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Last)
            Me.columnSUS_First = New Global.System.Data.DataColumn("SUS_First", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_First)
            Me.columnSUS_Middle = New Global.System.Data.DataColumn("SUS_Middle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Middle)
            Me.columnSUS_DOB = New Global.System.Data.DataColumn("SUS_DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_DOB)
            Me.columnSUS_SSN = New Global.System.Data.DataColumn("SUS_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_SSN)
            Me.columnSUS_HGT = New Global.System.Data.DataColumn("SUS_HGT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_HGT)
            Me.columnSUS_WGT = New Global.System.Data.DataColumn("SUS_WGT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_WGT)
            Me.columnSUS_Address = New Global.System.Data.DataColumn("SUS_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Address)
            Me.columnSUS_JailedAt = New Global.System.Data.DataColumn("SUS_JailedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_JailedAt)
            Me.columnSUS_City = New Global.System.Data.DataColumn("SUS_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_City)
            Me.columnSUS_State = New Global.System.Data.DataColumn("SUS_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_State)
            Me.columnSUS_Zip = New Global.System.Data.DataColumn("SUS_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Zip)
            Me.columnSUS_Phone = New Global.System.Data.DataColumn("SUS_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Phone)
            Me.columnUSE_ID = New Global.System.Data.DataColumn("USE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ID)
            Me.columnSUS_Arrested = New Global.System.Data.DataColumn("SUS_Arrested", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Arrested)
            Me.columnSUS_Charges = New Global.System.Data.DataColumn("SUS_Charges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Charges)
            Me.columnSUS_DateOfOcc = New Global.System.Data.DataColumn("SUS_DateOfOcc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_DateOfOcc)
            Me.columnSUS_HasParent = New Global.System.Data.DataColumn("SUS_HasParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_HasParent)
            Me.columnSUS_IsNew = New Global.System.Data.DataColumn("SUS_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_IsNew)
            Me.columnSUS_Stamp = New Global.System.Data.DataColumn("SUS_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Stamp)
            Me.columnSUS_Type = New Global.System.Data.DataColumn("SUS_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSUS_ID}, true))
            Me.columnSUS_ID.AllowDBNull = false
            Me.columnSUS_ID.Unique = true
            Me.columnSUS_ID.MaxLength = 50
            Me.columnSUS_Last.MaxLength = 35
            Me.columnSUS_First.MaxLength = 35
            Me.columnSUS_Middle.MaxLength = 35
            Me.columnSUS_SSN.MaxLength = 11
            Me.columnSUS_HGT.MaxLength = 8
            Me.columnSUS_WGT.MaxLength = 4
            Me.columnSUS_Address.MaxLength = 50
            Me.columnSUS_JailedAt.MaxLength = 50
            Me.columnSUS_City.MaxLength = 50
            Me.columnSUS_State.MaxLength = 2
            Me.columnSUS_Zip.MaxLength = 10
            Me.columnSUS_Phone.MaxLength = 18
            Me.columnUSE_ID.MaxLength = 50
            Me.columnSUS_Arrested.MaxLength = 3
            Me.columnSUS_Charges.MaxLength = 255
            Me.columnSUS_Type.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsuspectsRow() As suspectsRow
            Return CType(Me.NewRow,suspectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New suspectsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(suspectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.suspectsRowChangedEvent) Is Nothing) Then
                RaiseEvent suspectsRowChanged(Me, New suspectsRowChangeEvent(CType(e.Row,suspectsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.suspectsRowChangingEvent) Is Nothing) Then
                RaiseEvent suspectsRowChanging(Me, New suspectsRowChangeEvent(CType(e.Row,suspectsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.suspectsRowDeletedEvent) Is Nothing) Then
                RaiseEvent suspectsRowDeleted(Me, New suspectsRowChangeEvent(CType(e.Row,suspectsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.suspectsRowDeletingEvent) Is Nothing) Then
                RaiseEvent suspectsRowDeleting(Me, New suspectsRowChangeEvent(CType(e.Row,suspectsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesuspectsRow(ByVal row As suspectsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As WELDEFENDataSet = New WELDEFENDataSet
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
            attribute2.FixedValue = "suspectsDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class teamtypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "teamtypes"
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
        Public ReadOnly Property TeamtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeamtype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As teamtypesRow
            Get
                Return CType(Me.Rows(index),teamtypesRow)
            End Get
        End Property
        
        Public Event teamtypesRowChanging As teamtypesRowChangeEventHandler
        
        Public Event teamtypesRowChanged As teamtypesRowChangeEventHandler
        
        Public Event teamtypesRowDeleting As teamtypesRowChangeEventHandler
        
        Public Event teamtypesRowDeleted As teamtypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddteamtypesRow(ByVal row As teamtypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddteamtypesRow(ByVal Teamtype As String) As teamtypesRow
            Dim rowteamtypesRow As teamtypesRow = CType(Me.NewRow,teamtypesRow)
            Dim columnValuesArray() As Object = New Object() {Teamtype}
            rowteamtypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowteamtypesRow)
            Return rowteamtypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTeamtype(ByVal Teamtype As String) As teamtypesRow
            Return CType(Me.Rows.Find(New Object() {Teamtype}),teamtypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As teamtypesDataTable = CType(MyBase.Clone,teamtypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New teamtypesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTeamtype = MyBase.Columns("Teamtype")
        End Sub
        
    End Class
    
End Class
