Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class treatmenttypesDataTable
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
            attribute2.FixedValue = "treatmenttypesDataTable"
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
    Partial Public Class UnittableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnunittype As Global.System.Data.DataColumn
        
        Private columnUnit_IsNew As Global.System.Data.DataColumn
        
        Private columnUnit_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Unittable"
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
        Public ReadOnly Property unittypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UnittableRow
            Get
                Return CType(Me.Rows(index),UnittableRow)
            End Get
        End Property
        
        Public Event UnittableRowChanging As UnittableRowChangeEventHandler
        
        Public Event UnittableRowChanged As UnittableRowChangeEventHandler
        
        Public Event UnittableRowDeleting As UnittableRowChangeEventHandler
        
        Public Event UnittableRowDeleted As UnittableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUnittableRow(ByVal row As UnittableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUnittableRow(ByVal unittype As String, ByVal Unit_IsNew As Boolean, ByVal Unit_Stamp As Date) As UnittableRow
            Dim rowUnittableRow As UnittableRow = CType(Me.NewRow,UnittableRow)
            Dim columnValuesArray() As Object = New Object() {unittype, Unit_IsNew, Unit_Stamp}
            rowUnittableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUnittableRow)
            Return rowUnittableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByunittype(ByVal unittype As String) As UnittableRow
            Return CType(Me.Rows.Find(New Object() {unittype}),UnittableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UnittableDataTable = CType(MyBase.Clone,UnittableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UnittableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnunittype = MyBase.Columns("unittype")
            Me.columnUnit_IsNew = MyBase.Columns("Unit_IsNew")
            Me.columnUnit_Stamp = MyBase.Columns("Unit_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnunittype = New Global.System.Data.DataColumn("unittype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype)
            Me.columnUnit_IsNew = New Global.System.Data.DataColumn("Unit_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_IsNew)
            Me.columnUnit_Stamp = New Global.System.Data.DataColumn("Unit_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnunittype}, true))
            Me.columnunittype.AllowDBNull = false
            Me.columnunittype.Unique = true
            Me.columnunittype.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUnittableRow() As UnittableRow
            Return CType(Me.NewRow,UnittableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UnittableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UnittableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UnittableRowChangedEvent) Is Nothing) Then
                RaiseEvent UnittableRowChanged(Me, New UnittableRowChangeEvent(CType(e.Row,UnittableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UnittableRowChangingEvent) Is Nothing) Then
                RaiseEvent UnittableRowChanging(Me, New UnittableRowChangeEvent(CType(e.Row,UnittableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UnittableRowDeletedEvent) Is Nothing) Then
                RaiseEvent UnittableRowDeleted(Me, New UnittableRowChangeEvent(CType(e.Row,UnittableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UnittableRowDeletingEvent) Is Nothing) Then
                RaiseEvent UnittableRowDeleting(Me, New UnittableRowChangeEvent(CType(e.Row,UnittableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUnittableRow(ByVal row As UnittableRow)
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
            attribute2.FixedValue = "UnittableDataTable"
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
    Partial Public Class UOFDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUOF_ID As Global.System.Data.DataColumn
        
        Private columnUOF_Type As Global.System.Data.DataColumn
        
        Private columnUOF_RptDate As Global.System.Data.DataColumn
        
        Private columnUOF_OccDate As Global.System.Data.DataColumn
        
        Private columnUOF_OccTime As Global.System.Data.DataColumn
        
        Private columnUOF_Loc As Global.System.Data.DataColumn
        
        Private columnUOF_CaseID As Global.System.Data.DataColumn
        
        Private columnUOF_ImmSup As Global.System.Data.DataColumn
        
        Private columnUOF_Subject As Global.System.Data.DataColumn
        
        Private columnUOF_SubjDOB As Global.System.Data.DataColumn
        
        Private columnUOF_SubjAge As Global.System.Data.DataColumn
        
        Private columnUOF_SubjSoc As Global.System.Data.DataColumn
        
        Private columnUOF_SubjAddress As Global.System.Data.DataColumn
        
        Private columnUOF_SubjCity As Global.System.Data.DataColumn
        
        Private columnUOF_SubjState As Global.System.Data.DataColumn
        
        Private columnUOF_SubjZip As Global.System.Data.DataColumn
        
        Private columnUOF_SubjPhone As Global.System.Data.DataColumn
        
        Private columnUOF_SubjGender As Global.System.Data.DataColumn
        
        Private columnUOF_VisInjury As Global.System.Data.DataColumn
        
        Private columnUOF_Examined As Global.System.Data.DataColumn
        
        Private columnUOF_ReqTreatment As Global.System.Data.DataColumn
        
        Private columnUOF_TreatmentExpl As Global.System.Data.DataColumn
        
        Private columnUOF_Physician As Global.System.Data.DataColumn
        
        Private columnUOF_ExamLoc As Global.System.Data.DataColumn
        
        Private columnUOF_ExamTime As Global.System.Data.DataColumn
        
        Private columnUOF_SubjActions As Global.System.Data.DataColumn
        
        Private columnUOF_ApprOffLeash As Global.System.Data.DataColumn
        
        Private columnUOF_ContOnLeash As Global.System.Data.DataColumn
        
        Private columnUOF_VerbalGiven As Global.System.Data.DataColumn
        
        Private columnUOF_ReasonNoVerbal As Global.System.Data.DataColumn
        
        Private columnUOF_NumOfBites As Global.System.Data.DataColumn
        
        Private columnUOF_K9Obeyed As Global.System.Data.DataColumn
        
        Private columnUOF_K9Assaulted As Global.System.Data.DataColumn
        
        Private columnUOF_K9Injured As Global.System.Data.DataColumn
        
        Private columnUOF_K9Injuries As Global.System.Data.DataColumn
        
        Private columnUOF_K9TreatCost As Global.System.Data.DataColumn
        
        Private columnUOF_Narrative As Global.System.Data.DataColumn
        
        Private columnUOF_K9 As Global.System.Data.DataColumn
        
        Private columnUOF_Handler As Global.System.Data.DataColumn
        
        Private columnUOF_Badge As Global.System.Data.DataColumn
        
        Private columnUOF_ReviewBy As Global.System.Data.DataColumn
        
        Private columnUOF_RevDate As Global.System.Data.DataColumn
        
        Private columnUOF_Vet As Global.System.Data.DataColumn
        
        Private columnUOF_WaiveTreatment As Global.System.Data.DataColumn
        
        Private columnUSE_ID As Global.System.Data.DataColumn
        
        Private columnUOF_IsNew As Global.System.Data.DataColumn
        
        Private columnUOF_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UOF"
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
        Public ReadOnly Property UOF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_RptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_RptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_OccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_OccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_OccTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_OccTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_LocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Loc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_CaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_CaseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ImmSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ImmSup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Subject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjSoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjGenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_VisInjuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_VisInjury
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ExaminedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Examined
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ReqTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ReqTreatment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_TreatmentExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_TreatmentExpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_PhysicianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Physician
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ExamLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ExamLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ExamTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ExamTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjActionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjActions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ApprOffLeashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ApprOffLeash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ContOnLeashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ContOnLeash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_VerbalGivenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_VerbalGiven
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ReasonNoVerbalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ReasonNoVerbal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_NumOfBitesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_NumOfBites
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9ObeyedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Obeyed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9AssaultedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Assaulted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9InjuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Injured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9InjuriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Injuries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9TreatCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9TreatCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_NarrativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Narrative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_BadgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Badge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ReviewByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ReviewBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_RevDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_RevDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_VetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Vet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_WaiveTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_WaiveTreatment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property
        
    End Class
    
End Class
