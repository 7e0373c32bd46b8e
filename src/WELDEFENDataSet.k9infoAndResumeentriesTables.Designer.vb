Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class k9infoDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnK9_Name = MyBase.Columns("K9_Name")
            Me.columnK9_Type = MyBase.Columns("K9_Type")
            Me.columnK9_KennelName = MyBase.Columns("K9_KennelName")
            Me.columnK9_DOB = MyBase.Columns("K9_DOB")
            Me.columnK9_IDnum = MyBase.Columns("K9_IDnum")
            Me.columnK9_POB = MyBase.Columns("K9_POB")
            Me.columnK9_Trainer = MyBase.Columns("K9_Trainer")
            Me.columnK9_TrainerPhone = MyBase.Columns("K9_TrainerPhone")
            Me.columnK9_Allergies = MyBase.Columns("K9_Allergies")
            Me.columnK9_Pic = MyBase.Columns("K9_Pic")
            Me.columnK9_StartDate = MyBase.Columns("K9_StartDate")
            Me.columnK9_RetireDate = MyBase.Columns("K9_RetireDate")
            Me.columnK9_RtireReaseon = MyBase.Columns("K9_RtireReaseon")
            Me.columnK9_Vet = MyBase.Columns("K9_Vet")
            Me.columnK9_VetPhone = MyBase.Columns("K9_VetPhone")
            Me.columnK9_Notes = MyBase.Columns("K9_Notes")
            Me.columnK9_Fixed = MyBase.Columns("K9_Fixed")
            Me.columnK9_Active = MyBase.Columns("K9_Active")
            Me.columnK9_Gender = MyBase.Columns("K9_Gender")
            Me.columnK9Info_TypeTraining = MyBase.Columns("K9Info_TypeTraining")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnK9_Name = New Global.System.Data.DataColumn("K9_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Name)
            Me.columnK9_Type = New Global.System.Data.DataColumn("K9_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Type)
            Me.columnK9_KennelName = New Global.System.Data.DataColumn("K9_KennelName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_KennelName)
            Me.columnK9_DOB = New Global.System.Data.DataColumn("K9_DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_DOB)
            Me.columnK9_IDnum = New Global.System.Data.DataColumn("K9_IDnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_IDnum)
            Me.columnK9_POB = New Global.System.Data.DataColumn("K9_POB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_POB)
            Me.columnK9_Trainer = New Global.System.Data.DataColumn("K9_Trainer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Trainer)
            Me.columnK9_TrainerPhone = New Global.System.Data.DataColumn("K9_TrainerPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_TrainerPhone)
            Me.columnK9_Allergies = New Global.System.Data.DataColumn("K9_Allergies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Allergies)
            Me.columnK9_Pic = New Global.System.Data.DataColumn("K9_Pic", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Pic)
            Me.columnK9_StartDate = New Global.System.Data.DataColumn("K9_StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_StartDate)
            Me.columnK9_RetireDate = New Global.System.Data.DataColumn("K9_RetireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_RetireDate)
            Me.columnK9_RtireReaseon = New Global.System.Data.DataColumn("K9_RtireReaseon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_RtireReaseon)
            Me.columnK9_Vet = New Global.System.Data.DataColumn("K9_Vet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Vet)
            Me.columnK9_VetPhone = New Global.System.Data.DataColumn("K9_VetPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_VetPhone)
            Me.columnK9_Notes = New Global.System.Data.DataColumn("K9_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Notes)
            Me.columnK9_Fixed = New Global.System.Data.DataColumn("K9_Fixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Fixed)
            Me.columnK9_Active = New Global.System.Data.DataColumn("K9_Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Active)
            Me.columnK9_Gender = New Global.System.Data.DataColumn("K9_Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9_Gender)
            Me.columnK9Info_TypeTraining = New Global.System.Data.DataColumn("K9Info_TypeTraining", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK9Info_TypeTraining)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnK9_Name}, true))
            Me.columnK9_Name.AllowDBNull = false
            Me.columnK9_Name.Unique = true
            Me.columnK9_Name.MaxLength = 50
            Me.columnK9_Type.MaxLength = 50
            Me.columnK9_KennelName.MaxLength = 50
            Me.columnK9_IDnum.MaxLength = 50
            Me.columnK9_POB.MaxLength = 50
            Me.columnK9_Trainer.MaxLength = 50
            Me.columnK9_TrainerPhone.MaxLength = 50
            Me.columnK9_Allergies.MaxLength = 536870910
            Me.columnK9_RtireReaseon.MaxLength = 536870910
            Me.columnK9_Vet.MaxLength = 50
            Me.columnK9_VetPhone.MaxLength = 50
            Me.columnK9_Notes.MaxLength = 536870910
            Me.columnK9_Active.MaxLength = 50
            Me.columnK9_Gender.MaxLength = 50
            Me.columnK9Info_TypeTraining.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newk9infoRow() As k9infoRow
            Return CType(Me.NewRow,k9infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New k9infoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(k9infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent k9infoRowChanged(Me, New k9infoRowChangeEvent(CType(e.Row,k9infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent k9infoRowChanging(Me, New k9infoRowChangeEvent(CType(e.Row,k9infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent k9infoRowDeleted(Me, New k9infoRowChangeEvent(CType(e.Row,k9infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent k9infoRowDeleting(Me, New k9infoRowChangeEvent(CType(e.Row,k9infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removek9infoRow(ByVal row As k9infoRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "k9infoDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class resumeentriesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnResume_ID As Global.System.Data.DataColumn
        
        Private columnResume_Date As Global.System.Data.DataColumn
        
        Private columnResume_Title As Global.System.Data.DataColumn
        
        Private columnResume_Entry As Global.System.Data.DataColumn
        
        Private columnResume_Handler As Global.System.Data.DataColumn
        
        Private columnResume_K9 As Global.System.Data.DataColumn
        
        Private columnResume_IsNew As Global.System.Data.DataColumn
        
        Private columnResume_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "resumeentries"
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
        Public ReadOnly Property Resume_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resume_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resume_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resume_EntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_Entry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resume_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resume_K9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_K9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resume_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resume_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume_Stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As resumeentriesRow
            Get
                Return CType(Me.Rows(index),resumeentriesRow)
            End Get
        End Property
        
        Public Event resumeentriesRowChanging As resumeentriesRowChangeEventHandler
        
        Public Event resumeentriesRowChanged As resumeentriesRowChangeEventHandler
        
        Public Event resumeentriesRowDeleting As resumeentriesRowChangeEventHandler
        
        Public Event resumeentriesRowDeleted As resumeentriesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddresumeentriesRow(ByVal row As resumeentriesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddresumeentriesRow(ByVal Resume_ID As String, ByVal Resume_Date As Date, ByVal Resume_Title As String, ByVal Resume_Entry As String, ByVal Resume_Handler As String, ByVal Resume_K9 As String, ByVal Resume_IsNew As Boolean, ByVal Resume_Stamp As Date) As resumeentriesRow
            Dim rowresumeentriesRow As resumeentriesRow = CType(Me.NewRow,resumeentriesRow)
            Dim columnValuesArray() As Object = New Object() {Resume_ID, Resume_Date, Resume_Title, Resume_Entry, Resume_Handler, Resume_K9, Resume_IsNew, Resume_Stamp}
            rowresumeentriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowresumeentriesRow)
            Return rowresumeentriesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByResume_ID(ByVal Resume_ID As String) As resumeentriesRow
            Return CType(Me.Rows.Find(New Object() {Resume_ID}),resumeentriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As resumeentriesDataTable = CType(MyBase.Clone,resumeentriesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumeentriesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnResume_ID = MyBase.Columns("Resume_ID")
            Me.columnResume_Date = MyBase.Columns("Resume_Date")
            Me.columnResume_Title = MyBase.Columns("Resume_Title")
            Me.columnResume_Entry = MyBase.Columns("Resume_Entry")
            Me.columnResume_Handler = MyBase.Columns("Resume_Handler")
            Me.columnResume_K9 = MyBase.Columns("Resume_K9")
            Me.columnResume_IsNew = MyBase.Columns("Resume_IsNew")
            Me.columnResume_Stamp = MyBase.Columns("Resume_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnResume_ID = New Global.System.Data.DataColumn("Resume_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_ID)
            Me.columnResume_Date = New Global.System.Data.DataColumn("Resume_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_Date)
            Me.columnResume_Title = New Global.System.Data.DataColumn("Resume_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_Title)
            Me.columnResume_Entry = New Global.System.Data.DataColumn("Resume_Entry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_Entry)
            Me.columnResume_Handler = New Global.System.Data.DataColumn("Resume_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_Handler)
            Me.columnResume_K9 = New Global.System.Data.DataColumn("Resume_K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_K9)
            Me.columnResume_IsNew = New Global.System.Data.DataColumn("Resume_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_IsNew)
            Me.columnResume_Stamp = New Global.System.Data.DataColumn("Resume_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnResume_ID}, true))
            Me.columnResume_ID.AllowDBNull = false
            Me.columnResume_ID.Unique = true
            Me.columnResume_ID.MaxLength = 50
            Me.columnResume_Title.MaxLength = 50
            Me.columnResume_Entry.MaxLength = 536870910
            Me.columnResume_Handler.MaxLength = 50
            Me.columnResume_K9.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewresumeentriesRow() As resumeentriesRow
            Return CType(Me.NewRow,resumeentriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New resumeentriesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(resumeentriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent resumeentriesRowChanged(Me, New resumeentriesRowChangeEvent(CType(e.Row,resumeentriesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent resumeentriesRowChanging(Me, New resumeentriesRowChangeEvent(CType(e.Row,resumeentriesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent resumeentriesRowDeleted(Me, New resumeentriesRowChangeEvent(CType(e.Row,resumeentriesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent resumeentriesRowDeleting(Me, New resumeentriesRowChangeEvent(CType(e.Row,resumeentriesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveresumeentriesRow(ByVal row As resumeentriesRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "resumeentriesDataTable"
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
