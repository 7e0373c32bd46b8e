Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class groundcondDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WELDEFENDataSet = New WELDEFENDataSet()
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
            attribute2.FixedValue = "groundcondDataTable"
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
    Partial Public Class handlerinfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHandler_Info As Global.System.Data.DataColumn
        
        Private columnHandler_Badge As Global.System.Data.DataColumn
        
        Private columnHandler_Rank As Global.System.Data.DataColumn
        
        Private columnHandler_DOB As Global.System.Data.DataColumn
        
        Private columnHandler_SSN As Global.System.Data.DataColumn
        
        Private columnHandler_StartDate As Global.System.Data.DataColumn
        
        Private columnHandler_Pic As Global.System.Data.DataColumn
        
        Private columnHandler_Hphone As Global.System.Data.DataColumn
        
        Private columnHandler_IsOfficer As Global.System.Data.DataColumn
        
        Private columnHandler_CertState As Global.System.Data.DataColumn
        
        Private columnHandler_Address As Global.System.Data.DataColumn
        
        Private columnHandler_City As Global.System.Data.DataColumn
        
        Private columnHandler_PagerNum As Global.System.Data.DataColumn
        
        Private columnHandler_PagerID As Global.System.Data.DataColumn
        
        Private columnHandler_District As Global.System.Data.DataColumn
        
        Private columnHandler_Wphone As Global.System.Data.DataColumn
        
        Private columnHandler_Jurisdiction As Global.System.Data.DataColumn
        
        Private columnHandler_WorkCity As Global.System.Data.DataColumn
        
        Private columnHandler_Wstate As Global.System.Data.DataColumn
        
        Private columnHandler_EmergContact As Global.System.Data.DataColumn
        
        Private columnHandler_ContactPhone As Global.System.Data.DataColumn
        
        Private columnHandler_Cell As Global.System.Data.DataColumn
        
        Private columnAcct_Pass As Global.System.Data.DataColumn
        
        Private columnAcct_Username As Global.System.Data.DataColumn
        
        Private columnAcct_Level As Global.System.Data.DataColumn
        
        Private columnHandler_DefaultK9 As Global.System.Data.DataColumn
        
        Private columnHandler_LastLog As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "handlerinfo"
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
        Public ReadOnly Property Handler_InfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Info
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_BadgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Badge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Rank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_DOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_StartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_PicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Pic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_HphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Hphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_IsOfficerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_IsOfficer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_CertStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_CertState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_PagerNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_PagerNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_PagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_PagerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_District
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_WphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Wphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_JurisdictionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Jurisdiction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_WorkCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_WorkCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_WstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Wstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_EmergContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_EmergContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_ContactPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_Cell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Pass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Username
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acct_LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_DefaultK9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_DefaultK9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Handler_LastLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandler_LastLog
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As handlerinfoRow
            Get
                Return CType(Me.Rows(index),handlerinfoRow)
            End Get
        End Property
        
        Public Event handlerinfoRowChanging As handlerinfoRowChangeEventHandler
        
        Public Event handlerinfoRowChanged As handlerinfoRowChangeEventHandler
        
        Public Event handlerinfoRowDeleting As handlerinfoRowChangeEventHandler
        
        Public Event handlerinfoRowDeleted As handlerinfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddhandlerinfoRow(ByVal row As handlerinfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddhandlerinfoRow( _
                    ByVal Handler_Info As String,  _
                    ByVal Handler_Badge As String,  _
                    ByVal Handler_Rank As String,  _
                    ByVal Handler_DOB As Date,  _
                    ByVal Handler_SSN As String,  _
                    ByVal Handler_StartDate As Date,  _
                    ByVal Handler_Pic() As Byte,  _
                    ByVal Handler_Hphone As String,  _
                    ByVal Handler_IsOfficer As Boolean,  _
                    ByVal Handler_CertState As String,  _
                    ByVal Handler_Address As String,  _
                    ByVal Handler_City As String,  _
                    ByVal Handler_PagerNum As String,  _
                    ByVal Handler_PagerID As String,  _
                    ByVal Handler_District As String,  _
                    ByVal Handler_Wphone As String,  _
                    ByVal Handler_Jurisdiction As String,  _
                    ByVal Handler_WorkCity As String,  _
                    ByVal Handler_Wstate As String,  _
                    ByVal Handler_EmergContact As String,  _
                    ByVal Handler_ContactPhone As String,  _
                    ByVal Handler_Cell As String,  _
                    ByVal Acct_Pass As String,  _
                    ByVal Acct_Username As String,  _
                    ByVal Acct_Level As String,  _
                    ByVal Handler_DefaultK9 As String,  _
                    ByVal Handler_LastLog As Date) As handlerinfoRow
            Dim rowhandlerinfoRow As handlerinfoRow = CType(Me.NewRow,handlerinfoRow)
            Dim columnValuesArray() As Object = New Object() {Handler_Info, Handler_Badge, Handler_Rank, Handler_DOB, Handler_SSN, Handler_StartDate, Handler_Pic, Handler_Hphone, Handler_IsOfficer, Handler_CertState, Handler_Address, Handler_City, Handler_PagerNum, Handler_PagerID, Handler_District, Handler_Wphone, Handler_Jurisdiction, Handler_WorkCity, Handler_Wstate, Handler_EmergContact, Handler_ContactPhone, Handler_Cell, Acct_Pass, Acct_Username, Acct_Level, Handler_DefaultK9, Handler_LastLog}
            rowhandlerinfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowhandlerinfoRow)
            Return rowhandlerinfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHandler_Info(ByVal Handler_Info As String) As handlerinfoRow
            Return CType(Me.Rows.Find(New Object() {Handler_Info}),handlerinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As handlerinfoDataTable = CType(MyBase.Clone,handlerinfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New handlerinfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHandler_Info = MyBase.Columns("Handler_Info")
            Me.columnHandler_Badge = MyBase.Columns("Handler_Badge")
            Me.columnHandler_Rank = MyBase.Columns("Handler_Rank")
            Me.columnHandler_DOB = MyBase.Columns("Handler_DOB")
            Me.columnHandler_SSN = MyBase.Columns("Handler_SSN")
            Me.columnHandler_StartDate = MyBase.Columns("Handler_StartDate")
            Me.columnHandler_Pic = MyBase.Columns("Handler_Pic")
            Me.columnHandler_Hphone = MyBase.Columns("Handler_Hphone")
            Me.columnHandler_IsOfficer = MyBase.Columns("Handler_IsOfficer")
            Me.columnHandler_CertState = MyBase.Columns("Handler_CertState")
            Me.columnHandler_Address = MyBase.Columns("Handler_Address")
            Me.columnHandler_City = MyBase.Columns("Handler_City")
            Me.columnHandler_PagerNum = MyBase.Columns("Handler_PagerNum")
            Me.columnHandler_PagerID = MyBase.Columns("Handler_PagerID")
            Me.columnHandler_District = MyBase.Columns("Handler_District")
            Me.columnHandler_Wphone = MyBase.Columns("Handler_Wphone")
            Me.columnHandler_Jurisdiction = MyBase.Columns("Handler_Jurisdiction")
            Me.columnHandler_WorkCity = MyBase.Columns("Handler_WorkCity")
            Me.columnHandler_Wstate = MyBase.Columns("Handler_Wstate")
            Me.columnHandler_EmergContact = MyBase.Columns("Handler_EmergContact")
            Me.columnHandler_ContactPhone = MyBase.Columns("Handler_ContactPhone")
            Me.columnHandler_Cell = MyBase.Columns("Handler_Cell")
            Me.columnAcct_Pass = MyBase.Columns("Acct_Pass")
            Me.columnAcct_Username = MyBase.Columns("Acct_Username")
            Me.columnAcct_Level = MyBase.Columns("Acct_Level")
            Me.columnHandler_DefaultK9 = MyBase.Columns("Handler_DefaultK9")
            Me.columnHandler_LastLog = MyBase.Columns("Handler_LastLog")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHandler_Info = New Global.System.Data.DataColumn("Handler_Info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Info)
            Me.columnHandler_Badge = New Global.System.Data.DataColumn("Handler_Badge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Badge)
            Me.columnHandler_Rank = New Global.System.Data.DataColumn("Handler_Rank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Rank)
            Me.columnHandler_DOB = New Global.System.Data.DataColumn("Handler_DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_DOB)
            Me.columnHandler_SSN = New Global.System.Data.DataColumn("Handler_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_SSN)
            Me.columnHandler_StartDate = New Global.System.Data.DataColumn("Handler_StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_StartDate)
            Me.columnHandler_Pic = New Global.System.Data.DataColumn("Handler_Pic", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Pic)
            Me.columnHandler_Hphone = New Global.System.Data.DataColumn("Handler_Hphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Hphone)
            Me.columnHandler_IsOfficer = New Global.System.Data.DataColumn("Handler_IsOfficer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_IsOfficer)
            Me.columnHandler_CertState = New Global.System.Data.DataColumn("Handler_CertState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_CertState)
            Me.columnHandler_Address = New Global.System.Data.DataColumn("Handler_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Address)
            Me.columnHandler_City = New Global.System.Data.DataColumn("Handler_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_City)
            Me.columnHandler_PagerNum = New Global.System.Data.DataColumn("Handler_PagerNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_PagerNum)
            Me.columnHandler_PagerID = New Global.System.Data.DataColumn("Handler_PagerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_PagerID)
            Me.columnHandler_District = New Global.System.Data.DataColumn("Handler_District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_District)
            Me.columnHandler_Wphone = New Global.System.Data.DataColumn("Handler_Wphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Wphone)
            Me.columnHandler_Jurisdiction = New Global.System.Data.DataColumn("Handler_Jurisdiction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Jurisdiction)
            Me.columnHandler_WorkCity = New Global.System.Data.DataColumn("Handler_WorkCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_WorkCity)
            Me.columnHandler_Wstate = New Global.System.Data.DataColumn("Handler_Wstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Wstate)
            Me.columnHandler_EmergContact = New Global.System.Data.DataColumn("Handler_EmergContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_EmergContact)
            Me.columnHandler_ContactPhone = New Global.System.Data.DataColumn("Handler_ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_ContactPhone)
            Me.columnHandler_Cell = New Global.System.Data.DataColumn("Handler_Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_Cell)
            Me.columnAcct_Pass = New Global.System.Data.DataColumn("Acct_Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Pass)
            Me.columnAcct_Username = New Global.System.Data.DataColumn("Acct_Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Username)
            Me.columnAcct_Level = New Global.System.Data.DataColumn("Acct_Level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Level)
            Me.columnHandler_DefaultK9 = New Global.System.Data.DataColumn("Handler_DefaultK9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_DefaultK9)
            Me.columnHandler_LastLog = New Global.System.Data.DataColumn("Handler_LastLog", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandler_LastLog)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHandler_Info}, true))
            Me.columnHandler_Info.AllowDBNull = false
            Me.columnHandler_Info.Unique = true
            Me.columnHandler_Info.MaxLength = 50
            Me.columnHandler_Badge.MaxLength = 50
            Me.columnHandler_Rank.MaxLength = 50
            Me.columnHandler_SSN.MaxLength = 50
            Me.columnHandler_Hphone.MaxLength = 50
            Me.columnHandler_CertState.MaxLength = 75
            Me.columnHandler_Address.MaxLength = 50
            Me.columnHandler_City.MaxLength = 50
            Me.columnHandler_PagerNum.MaxLength = 50
            Me.columnHandler_PagerID.MaxLength = 50
            Me.columnHandler_District.MaxLength = 50
            Me.columnHandler_Wphone.MaxLength = 50
            Me.columnHandler_Jurisdiction.MaxLength = 50
            Me.columnHandler_WorkCity.MaxLength = 50
            Me.columnHandler_Wstate.MaxLength = 50
            Me.columnHandler_EmergContact.MaxLength = 50
            Me.columnHandler_ContactPhone.MaxLength = 50
            Me.columnHandler_Cell.MaxLength = 50
            Me.columnAcct_Pass.MaxLength = 50
            Me.columnAcct_Username.MaxLength = 50
            Me.columnAcct_Level.MaxLength = 50
            Me.columnHandler_DefaultK9.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewhandlerinfoRow() As handlerinfoRow
            Return CType(Me.NewRow,handlerinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New handlerinfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(handlerinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent handlerinfoRowChanged(Me, New handlerinfoRowChangeEvent(CType(e.Row,handlerinfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent handlerinfoRowChanging(Me, New handlerinfoRowChangeEvent(CType(e.Row,handlerinfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent handlerinfoRowDeleted(Me, New handlerinfoRowChangeEvent(CType(e.Row,handlerinfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent handlerinfoRowDeleting(Me, New handlerinfoRowChangeEvent(CType(e.Row,handlerinfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovehandlerinfoRow(ByVal row As handlerinfoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
