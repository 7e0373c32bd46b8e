Option Strict Off
Option Explicit On

Partial Public Class DsNameBase
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PhoneDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPhone_Id As Global.System.Data.DataColumn
        
        Private columnPhone_Number As Global.System.Data.DataColumn
        
        Private columnPhone_ListType As Global.System.Data.DataColumn
        
        Private columnPhone_Stamp As Global.System.Data.DataColumn
        
        Private columnMain_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPhone_Id = New Global.System.Data.DataColumn("Phone_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_Id)
            Me.columnPhone_Number = New Global.System.Data.DataColumn("Phone_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_Number)
            Me.columnPhone_ListType = New Global.System.Data.DataColumn("Phone_ListType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_ListType)
            Me.columnPhone_Stamp = New Global.System.Data.DataColumn("Phone_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_Stamp)
            Me.columnMain_Id = New Global.System.Data.DataColumn("Main_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPhone_Id}, true))
            Me.columnPhone_Id.AllowDBNull = false
            Me.columnPhone_Id.Unique = true
            Me.columnPhone_Id.MaxLength = 50
            Me.columnPhone_Number.MaxLength = 20
            Me.columnPhone_ListType.MaxLength = 15
            Me.columnMain_Id.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPhoneRow() As PhoneRow
            Return CType(Me.NewRow,PhoneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PhoneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PhoneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PhoneRowChangedEvent) Is Nothing) Then
                RaiseEvent PhoneRowChanged(Me, New PhoneRowChangeEvent(CType(e.Row,PhoneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PhoneRowChangingEvent) Is Nothing) Then
                RaiseEvent PhoneRowChanging(Me, New PhoneRowChangeEvent(CType(e.Row,PhoneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PhoneRowDeletedEvent) Is Nothing) Then
                RaiseEvent PhoneRowDeleted(Me, New PhoneRowChangeEvent(CType(e.Row,PhoneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PhoneRowDeletingEvent) Is Nothing) Then
                RaiseEvent PhoneRowDeleting(Me, New PhoneRowChangeEvent(CType(e.Row,PhoneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePhoneRow(ByVal row As PhoneRow)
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
            attribute2.FixedValue = "PhoneDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAgencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAGY_ID As Global.System.Data.DataColumn
        
        Private columnAGY_AgencyName As Global.System.Data.DataColumn
        
        Private columnAGY_Address1 As Global.System.Data.DataColumn
        
        Private columnAGY_URL As Global.System.Data.DataColumn
        
        Private columnAGY_Email As Global.System.Data.DataColumn
        
        Private columnAGY_Phone As Global.System.Data.DataColumn
        
        Private columnAGY_FAX As Global.System.Data.DataColumn
        
        Private columnAGY_Administrator As Global.System.Data.DataColumn
        
        Private columnAGY_REG1 As Global.System.Data.DataColumn
        
        Private columnAGY_REG2 As Global.System.Data.DataColumn
        
        Private columnAGY_REG3 As Global.System.Data.DataColumn
        
        Private columnAGY_REG4 As Global.System.Data.DataColumn
        
        Private columnAGY_REG5 As Global.System.Data.DataColumn
        
        Private columnAGY_CurrentDate As Global.System.Data.DataColumn
        
        Private columnAGY_Registered As Global.System.Data.DataColumn
        
        Private columnAGY_Uses As Global.System.Data.DataColumn
        
        Private columnAGY_BudgetYR As Global.System.Data.DataColumn
        
        Private columnAGY_TempRegDate As Global.System.Data.DataColumn
        
        Private columnAGY_FinalREG As Global.System.Data.DataColumn
        
        Private columnAGY_BAKPathName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAgency"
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
        Public ReadOnly Property AGY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_AgencyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_AgencyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_Address1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_AdministratorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_Administrator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_REG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_REG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_REG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_REG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_REG3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_REG3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_REG4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_REG4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_REG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_REG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_CurrentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_CurrentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_RegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_Registered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_UsesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_Uses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_BudgetYRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_BudgetYR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_TempRegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_TempRegDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_FinalREGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_FinalREG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGY_BAKPathNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_BAKPathName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAgencyRow
            Get
                Return CType(Me.Rows(index),tblAgencyRow)
            End Get
        End Property
        
        Public Event tblAgencyRowChanging As tblAgencyRowChangeEventHandler
        
        Public Event tblAgencyRowChanged As tblAgencyRowChangeEventHandler
        
        Public Event tblAgencyRowDeleting As tblAgencyRowChangeEventHandler
        
        Public Event tblAgencyRowDeleted As tblAgencyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblAgencyRow(ByVal row As tblAgencyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblAgencyRow( _
                    ByVal AGY_AgencyName As String,  _
                    ByVal AGY_Address1 As String,  _
                    ByVal AGY_URL As String,  _
                    ByVal AGY_Email As String,  _
                    ByVal AGY_Phone As String,  _
                    ByVal AGY_FAX As String,  _
                    ByVal AGY_Administrator As String,  _
                    ByVal AGY_REG1 As String,  _
                    ByVal AGY_REG2 As String,  _
                    ByVal AGY_REG3 As String,  _
                    ByVal AGY_REG4 As String,  _
                    ByVal AGY_REG5 As String,  _
                    ByVal AGY_CurrentDate As Date,  _
                    ByVal AGY_Registered As String,  _
                    ByVal AGY_Uses As Single,  _
                    ByVal AGY_BudgetYR As String,  _
                    ByVal AGY_TempRegDate As Date,  _
                    ByVal AGY_FinalREG As String,  _
                    ByVal AGY_BAKPathName As String) As tblAgencyRow
            Dim rowtblAgencyRow As tblAgencyRow = CType(Me.NewRow,tblAgencyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AGY_AgencyName, AGY_Address1, AGY_URL, AGY_Email, AGY_Phone, AGY_FAX, AGY_Administrator, AGY_REG1, AGY_REG2, AGY_REG3, AGY_REG4, AGY_REG5, AGY_CurrentDate, AGY_Registered, AGY_Uses, AGY_BudgetYR, AGY_TempRegDate, AGY_FinalREG, AGY_BAKPathName}
            rowtblAgencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAgencyRow)
            Return rowtblAgencyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblAgencyDataTable = CType(MyBase.Clone,tblAgencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblAgencyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAGY_ID = MyBase.Columns("AGY_ID")
            Me.columnAGY_AgencyName = MyBase.Columns("AGY_AgencyName")
            Me.columnAGY_Address1 = MyBase.Columns("AGY_Address1")
            Me.columnAGY_URL = MyBase.Columns("AGY_URL")
            Me.columnAGY_Email = MyBase.Columns("AGY_Email")
            Me.columnAGY_Phone = MyBase.Columns("AGY_Phone")
            Me.columnAGY_FAX = MyBase.Columns("AGY_FAX")
            Me.columnAGY_Administrator = MyBase.Columns("AGY_Administrator")
            Me.columnAGY_REG1 = MyBase.Columns("AGY_REG1")
            Me.columnAGY_REG2 = MyBase.Columns("AGY_REG2")
            Me.columnAGY_REG3 = MyBase.Columns("AGY_REG3")
            Me.columnAGY_REG4 = MyBase.Columns("AGY_REG4")
            Me.columnAGY_REG5 = MyBase.Columns("AGY_REG5")
            Me.columnAGY_CurrentDate = MyBase.Columns("AGY_CurrentDate")
            Me.columnAGY_Registered = MyBase.Columns("AGY_Registered")
            Me.columnAGY_Uses = MyBase.Columns("AGY_Uses")
            Me.columnAGY_BudgetYR = MyBase.Columns("AGY_BudgetYR")
            Me.columnAGY_TempRegDate = MyBase.Columns("AGY_TempRegDate")
            Me.columnAGY_FinalREG = MyBase.Columns("AGY_FinalREG")
            Me.columnAGY_BAKPathName = MyBase.Columns("AGY_BAKPathName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAGY_ID = New Global.System.Data.DataColumn("AGY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_ID)
            Me.columnAGY_AgencyName = New Global.System.Data.DataColumn("AGY_AgencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_AgencyName)
            Me.columnAGY_Address1 = New Global.System.Data.DataColumn("AGY_Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_Address1)
            Me.columnAGY_URL = New Global.System.Data.DataColumn("AGY_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_URL)
            Me.columnAGY_Email = New Global.System.Data.DataColumn("AGY_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_Email)
            Me.columnAGY_Phone = New Global.System.Data.DataColumn("AGY_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_Phone)
            Me.columnAGY_FAX = New Global.System.Data.DataColumn("AGY_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_FAX)
            Me.columnAGY_Administrator = New Global.System.Data.DataColumn("AGY_Administrator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_Administrator)
            Me.columnAGY_REG1 = New Global.System.Data.DataColumn("AGY_REG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_REG1)
            Me.columnAGY_REG2 = New Global.System.Data.DataColumn("AGY_REG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_REG2)
            Me.columnAGY_REG3 = New Global.System.Data.DataColumn("AGY_REG3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_REG3)
            Me.columnAGY_REG4 = New Global.System.Data.DataColumn("AGY_REG4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_REG4)
            Me.columnAGY_REG5 = New Global.System.Data.DataColumn("AGY_REG5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_REG5)
            Me.columnAGY_CurrentDate = New Global.System.Data.DataColumn("AGY_CurrentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_CurrentDate)
            Me.columnAGY_Registered = New Global.System.Data.DataColumn("AGY_Registered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_Registered)
            Me.columnAGY_Uses = New Global.System.Data.DataColumn("AGY_Uses", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_Uses)
            Me.columnAGY_BudgetYR = New Global.System.Data.DataColumn("AGY_BudgetYR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_BudgetYR)
            Me.columnAGY_TempRegDate = New Global.System.Data.DataColumn("AGY_TempRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_TempRegDate)
            Me.columnAGY_FinalREG = New Global.System.Data.DataColumn("AGY_FinalREG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_FinalREG)
            Me.columnAGY_BAKPathName = New Global.System.Data.DataColumn("AGY_BAKPathName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGY_BAKPathName)
            Me.columnAGY_ID.AutoIncrement = true
            Me.columnAGY_AgencyName.MaxLength = 50
            Me.columnAGY_Address1.MaxLength = 100
            Me.columnAGY_URL.MaxLength = 50
            Me.columnAGY_Email.MaxLength = 50
            Me.columnAGY_Phone.MaxLength = 20
            Me.columnAGY_FAX.MaxLength = 20
            Me.columnAGY_Administrator.MaxLength = 50
            Me.columnAGY_REG1.MaxLength = 50
            Me.columnAGY_REG2.MaxLength = 50
            Me.columnAGY_REG3.MaxLength = 50
            Me.columnAGY_REG4.MaxLength = 50
            Me.columnAGY_REG5.MaxLength = 50
            Me.columnAGY_Registered.MaxLength = 10
            Me.columnAGY_BudgetYR.MaxLength = 50
            Me.columnAGY_FinalREG.MaxLength = 50
            Me.columnAGY_BAKPathName.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblAgencyRow() As tblAgencyRow
            Return CType(Me.NewRow,tblAgencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAgencyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAgencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblAgencyRowChangedEvent) Is Nothing) Then
                RaiseEvent tblAgencyRowChanged(Me, New tblAgencyRowChangeEvent(CType(e.Row,tblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblAgencyRowChangingEvent) Is Nothing) Then
                RaiseEvent tblAgencyRowChanging(Me, New tblAgencyRowChangeEvent(CType(e.Row,tblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblAgencyRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblAgencyRowDeleted(Me, New tblAgencyRowChangeEvent(CType(e.Row,tblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblAgencyRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblAgencyRowDeleting(Me, New tblAgencyRowChangeEvent(CType(e.Row,tblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblAgencyRow(ByVal row As tblAgencyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
