Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vehiclesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVEH_ID = MyBase.Columns("VEH_ID")
            Me.columnUSE_ID = MyBase.Columns("USE_ID")
            Me.columnVEH_Owner = MyBase.Columns("VEH_Owner")
            Me.columnVEH_OtherOperator = MyBase.Columns("VEH_OtherOperator")
            Me.columnVEH_LICnum = MyBase.Columns("VEH_LICnum")
            Me.columnVEH_LICstate = MyBase.Columns("VEH_LICstate")
            Me.columnVEH_LICyear = MyBase.Columns("VEH_LICyear")
            Me.columnVEH_LICtype = MyBase.Columns("VEH_LICtype")
            Me.columnVEH_Year = MyBase.Columns("VEH_Year")
            Me.columnVEH_Make = MyBase.Columns("VEH_Make")
            Me.columnVEH_Model = MyBase.Columns("VEH_Model")
            Me.columnVEH_Style = MyBase.Columns("VEH_Style")
            Me.columnVEH_VIN = MyBase.Columns("VEH_VIN")
            Me.columnVEH_Color1 = MyBase.Columns("VEH_Color1")
            Me.columnVEH_Color2 = MyBase.Columns("VEH_Color2")
            Me.columnVEH_HasParent = MyBase.Columns("VEH_HasParent")
            Me.columnVEH_IsNew = MyBase.Columns("VEH_IsNew")
            Me.columnVEH_Stamp = MyBase.Columns("VEH_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVEH_ID = New Global.System.Data.DataColumn("VEH_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_ID)
            Me.columnUSE_ID = New Global.System.Data.DataColumn("USE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ID)
            Me.columnVEH_Owner = New Global.System.Data.DataColumn("VEH_Owner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Owner)
            Me.columnVEH_OtherOperator = New Global.System.Data.DataColumn("VEH_OtherOperator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_OtherOperator)
            Me.columnVEH_LICnum = New Global.System.Data.DataColumn("VEH_LICnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICnum)
            Me.columnVEH_LICstate = New Global.System.Data.DataColumn("VEH_LICstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICstate)
            Me.columnVEH_LICyear = New Global.System.Data.DataColumn("VEH_LICyear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICyear)
            Me.columnVEH_LICtype = New Global.System.Data.DataColumn("VEH_LICtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICtype)
            Me.columnVEH_Year = New Global.System.Data.DataColumn("VEH_Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Year)
            Me.columnVEH_Make = New Global.System.Data.DataColumn("VEH_Make", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Make)
            Me.columnVEH_Model = New Global.System.Data.DataColumn("VEH_Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Model)
            Me.columnVEH_Style = New Global.System.Data.DataColumn("VEH_Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Style)
            Me.columnVEH_VIN = New Global.System.Data.DataColumn("VEH_VIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_VIN)
            Me.columnVEH_Color1 = New Global.System.Data.DataColumn("VEH_Color1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Color1)
            Me.columnVEH_Color2 = New Global.System.Data.DataColumn("VEH_Color2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Color2)
            Me.columnVEH_HasParent = New Global.System.Data.DataColumn("VEH_HasParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_HasParent)
            Me.columnVEH_IsNew = New Global.System.Data.DataColumn("VEH_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_IsNew)
            Me.columnVEH_Stamp = New Global.System.Data.DataColumn("VEH_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVEH_ID}, true))
            Me.columnVEH_ID.AllowDBNull = false
            Me.columnVEH_ID.Unique = true
            Me.columnVEH_ID.MaxLength = 50
            Me.columnUSE_ID.MaxLength = 50
            Me.columnVEH_Owner.MaxLength = 25
            Me.columnVEH_OtherOperator.MaxLength = 25
            Me.columnVEH_LICnum.MaxLength = 15
            Me.columnVEH_LICstate.MaxLength = 2
            Me.columnVEH_LICyear.MaxLength = 4
            Me.columnVEH_LICtype.MaxLength = 20
            Me.columnVEH_Year.MaxLength = 4
            Me.columnVEH_Make.MaxLength = 50
            Me.columnVEH_Model.MaxLength = 50
            Me.columnVEH_Style.MaxLength = 20
            Me.columnVEH_VIN.MaxLength = 18
            Me.columnVEH_Color1.MaxLength = 10
            Me.columnVEH_Color2.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewvehiclesRow() As vehiclesRow
            Return CType(Me.NewRow,vehiclesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vehiclesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vehiclesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vehiclesRowChangedEvent) Is Nothing) Then
                RaiseEvent vehiclesRowChanged(Me, New vehiclesRowChangeEvent(CType(e.Row,vehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vehiclesRowChangingEvent) Is Nothing) Then
                RaiseEvent vehiclesRowChanging(Me, New vehiclesRowChangeEvent(CType(e.Row,vehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vehiclesRowDeletedEvent) Is Nothing) Then
                RaiseEvent vehiclesRowDeleted(Me, New vehiclesRowChangeEvent(CType(e.Row,vehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vehiclesRowDeletingEvent) Is Nothing) Then
                RaiseEvent vehiclesRowDeleting(Me, New vehiclesRowChangeEvent(CType(e.Row,vehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovevehiclesRow(ByVal row As vehiclesRow)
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
            attribute2.FixedValue = "vehiclesDataTable"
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
    Partial Public Class vettreatmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVetRecord_ID As Global.System.Data.DataColumn
        
        Private columnVetRecord_K9 As Global.System.Data.DataColumn
        
        Private columnVetRecord_Date As Global.System.Data.DataColumn
        
        Private columnVetRecord_Type As Global.System.Data.DataColumn
        
        Private columnVetRecord_Meds As Global.System.Data.DataColumn
        
        Private columnVetRecord_ExpRecExists As Global.System.Data.DataColumn
        
        Private columnVetRecord_Notes As Global.System.Data.DataColumn
        
        Private columnVetRecord_Instr As Global.System.Data.DataColumn
        
        Private columnVetRecord_ExpenseId As Global.System.Data.DataColumn
        
        Private columnVetRecord_Handler As Global.System.Data.DataColumn
        
        Private columnVetRecord_NextVisit As Global.System.Data.DataColumn
        
        Private columnVetRecord_Vet As Global.System.Data.DataColumn
        
        Private columnVet_IsNew As Global.System.Data.DataColumn
        
        Private columnVet_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vettreatment"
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
        Public ReadOnly Property VetRecord_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_K9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_K9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_MedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_Meds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_ExpRecExistsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_ExpRecExists
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_Notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_InstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_Instr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_ExpenseIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_ExpenseId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_NextVisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_NextVisit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetRecord_VetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetRecord_Vet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vet_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVet_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vet_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVet_Stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vettreatmentRow
            Get
                Return CType(Me.Rows(index),vettreatmentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event vettreatmentRowChanging As vettreatmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event vettreatmentRowChanged As vettreatmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event vettreatmentRowDeleting As vettreatmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event vettreatmentRowDeleted As vettreatmentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddvettreatmentRow(ByVal row As vettreatmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddvettreatmentRow(ByVal VetRecord_ID As String, ByVal VetRecord_K9 As String, ByVal VetRecord_Date As Date, ByVal VetRecord_Type As String, ByVal VetRecord_Meds As String, ByVal VetRecord_ExpRecExists As Boolean, ByVal VetRecord_Notes As String, ByVal VetRecord_Instr As String, ByVal VetRecord_ExpenseId As String, ByVal VetRecord_Handler As String, ByVal VetRecord_NextVisit As Date, ByVal VetRecord_Vet As String, ByVal Vet_IsNew As Boolean, ByVal Vet_Stamp As Date) As vettreatmentRow
            Dim rowvettreatmentRow As vettreatmentRow = CType(Me.NewRow,vettreatmentRow)
            Dim columnValuesArray() As Object = New Object() {VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Meds, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId, VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp}
            rowvettreatmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvettreatmentRow)
            Return rowvettreatmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVetRecord_ID(ByVal VetRecord_ID As String) As vettreatmentRow
            Return CType(Me.Rows.Find(New Object() {VetRecord_ID}),vettreatmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vettreatmentDataTable = CType(MyBase.Clone,vettreatmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vettreatmentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVetRecord_ID = MyBase.Columns("VetRecord_ID")
            Me.columnVetRecord_K9 = MyBase.Columns("VetRecord_K9")
            Me.columnVetRecord_Date = MyBase.Columns("VetRecord_Date")
            Me.columnVetRecord_Type = MyBase.Columns("VetRecord_Type")
            Me.columnVetRecord_Meds = MyBase.Columns("VetRecord_Meds")
            Me.columnVetRecord_ExpRecExists = MyBase.Columns("VetRecord_ExpRecExists")
            Me.columnVetRecord_Notes = MyBase.Columns("VetRecord_Notes")
            Me.columnVetRecord_Instr = MyBase.Columns("VetRecord_Instr")
            Me.columnVetRecord_ExpenseId = MyBase.Columns("VetRecord_ExpenseId")
            Me.columnVetRecord_Handler = MyBase.Columns("VetRecord_Handler")
            Me.columnVetRecord_NextVisit = MyBase.Columns("VetRecord_NextVisit")
            Me.columnVetRecord_Vet = MyBase.Columns("VetRecord_Vet")
            Me.columnVet_IsNew = MyBase.Columns("Vet_IsNew")
            Me.columnVet_Stamp = MyBase.Columns("Vet_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVetRecord_ID = New Global.System.Data.DataColumn("VetRecord_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_ID)
            Me.columnVetRecord_K9 = New Global.System.Data.DataColumn("VetRecord_K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_K9)
            Me.columnVetRecord_Date = New Global.System.Data.DataColumn("VetRecord_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_Date)
            Me.columnVetRecord_Type = New Global.System.Data.DataColumn("VetRecord_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_Type)
            Me.columnVetRecord_Meds = New Global.System.Data.DataColumn("VetRecord_Meds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_Meds)
            Me.columnVetRecord_ExpRecExists = New Global.System.Data.DataColumn("VetRecord_ExpRecExists", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_ExpRecExists)
            Me.columnVetRecord_Notes = New Global.System.Data.DataColumn("VetRecord_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_Notes)
            Me.columnVetRecord_Instr = New Global.System.Data.DataColumn("VetRecord_Instr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_Instr)
            Me.columnVetRecord_ExpenseId = New Global.System.Data.DataColumn("VetRecord_ExpenseId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_ExpenseId)
            Me.columnVetRecord_Handler = New Global.System.Data.DataColumn("VetRecord_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_Handler)
            Me.columnVetRecord_NextVisit = New Global.System.Data.DataColumn("VetRecord_NextVisit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_NextVisit)
            Me.columnVetRecord_Vet = New Global.System.Data.DataColumn("VetRecord_Vet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetRecord_Vet)
            Me.columnVet_IsNew = New Global.System.Data.DataColumn("Vet_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVet_IsNew)
            Me.columnVet_Stamp = New Global.System.Data.DataColumn("Vet_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVet_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVetRecord_ID}, true))
            Me.columnVetRecord_ID.AllowDBNull = false
            Me.columnVetRecord_ID.Unique = true
            Me.columnVetRecord_ID.MaxLength = 50
            Me.columnVetRecord_K9.MaxLength = 50
            Me.columnVetRecord_Type.MaxLength = 50
            Me.columnVetRecord_Meds.MaxLength = 255
            Me.columnVetRecord_Notes.MaxLength = 536870910
            Me.columnVetRecord_Instr.MaxLength = 536870910
            Me.columnVetRecord_ExpenseId.MaxLength = 50
            Me.columnVetRecord_Handler.MaxLength = 50
            Me.columnVetRecord_Vet.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewvettreatmentRow() As vettreatmentRow
            Return CType(Me.NewRow,vettreatmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vettreatmentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vettreatmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vettreatmentRowChangedEvent) Is Nothing) Then
                RaiseEvent vettreatmentRowChanged(Me, New vettreatmentRowChangeEvent(CType(e.Row,vettreatmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vettreatmentRowChangingEvent) Is Nothing) Then
                RaiseEvent vettreatmentRowChanging(Me, New vettreatmentRowChangeEvent(CType(e.Row,vettreatmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vettreatmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent vettreatmentRowDeleted(Me, New vettreatmentRowChangeEvent(CType(e.Row,vettreatmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vettreatmentRowDeletingEvent) Is Nothing) Then
                RaiseEvent vettreatmentRowDeleting(Me, New vettreatmentRowChangeEvent(CType(e.Row,vettreatmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovevettreatmentRow(ByVal row As vettreatmentRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
