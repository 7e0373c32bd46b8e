Option Strict Off
Option Explicit On

Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblACCTYPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As K9ExpenseDataSet = New K9ExpenseDataSet()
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
            attribute2.FixedValue = "tblACCTYPEDataTable"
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
        
        Private Sub tblACCTYPEDataTable_tblACCTYPERowChanging(ByVal sender As Object, ByVal e As tblACCTYPERowChangeEvent) Handles Me.tblACCTYPERowChanging
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblMaintLogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLOG_Assignee As Global.System.Data.DataColumn
        
        Private columnLOG_Date As Global.System.Data.DataColumn
        
        Private columnLOG_UserID As Global.System.Data.DataColumn
        
        Private columnTYPE_ID As Global.System.Data.DataColumn
        
        Private columnLOG_SubType As Global.System.Data.DataColumn
        
        Private columnLOG_Mileage As Global.System.Data.DataColumn
        
        Private columnLOG_Cost As Global.System.Data.DataColumn
        
        Private columnLOG_Gallons As Global.System.Data.DataColumn
        
        Private columnLOG_MPG As Global.System.Data.DataColumn
        
        Private columnLOG_Comment As Global.System.Data.DataColumn
        
        Private columnLOG_PoTicketNum As Global.System.Data.DataColumn
        
        Private columnLOG_Miles As Global.System.Data.DataColumn
        
        Private columnLOG_RecType As Global.System.Data.DataColumn
        
        Private columnACCOUNT_ID As Global.System.Data.DataColumn
        
        Private columnLOG_TransType As Global.System.Data.DataColumn
        
        Private columnLOG_Payee As Global.System.Data.DataColumn
        
        Private columnLOG_Deductable As Global.System.Data.DataColumn
        
        Private columnLOG_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMaintLog"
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
        Public ReadOnly Property LOG_AssigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Assignee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_UserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_SubTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_SubType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_MileageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Mileage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_GallonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Gallons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_MPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_MPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_PoTicketNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_PoTicketNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_MilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Miles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_RecTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_RecType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_TransTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_TransType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_PayeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Payee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_DeductableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_Deductable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOG_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMaintLogRow
            Get
                Return CType(Me.Rows(index),tblMaintLogRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintLogRowChanging As tblMaintLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintLogRowChanged As tblMaintLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintLogRowDeleting As tblMaintLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintLogRowDeleted As tblMaintLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMaintLogRow(ByVal row As tblMaintLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMaintLogRow(ByVal LOG_Assignee As String, ByVal LOG_Date As Date, ByVal LOG_UserID As String, ByVal TYPE_ID As Integer, ByVal LOG_SubType As String, ByVal LOG_Mileage As Integer, ByVal LOG_Cost As Double, ByVal LOG_Gallons As Double, ByVal LOG_MPG As Single, ByVal LOG_Comment As String, ByVal LOG_PoTicketNum As String, ByVal LOG_Miles As Integer, ByVal LOG_RecType As String, ByVal ACCOUNT_ID As Integer, ByVal LOG_TransType As String, ByVal LOG_Payee As String, ByVal LOG_Deductable As Boolean, ByVal LOG_ID As String) As tblMaintLogRow
            Dim rowtblMaintLogRow As tblMaintLogRow = CType(Me.NewRow,tblMaintLogRow)
            Dim columnValuesArray() As Object = New Object() {LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons, LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee, LOG_Deductable, LOG_ID}
            rowtblMaintLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMaintLogRow)
            Return rowtblMaintLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLOG_ID(ByVal LOG_ID As String) As tblMaintLogRow
            Return CType(Me.Rows.Find(New Object() {LOG_ID}),tblMaintLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMaintLogDataTable = CType(MyBase.Clone,tblMaintLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMaintLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLOG_Assignee = MyBase.Columns("LOG_Assignee")
            Me.columnLOG_Date = MyBase.Columns("LOG_Date")
            Me.columnLOG_UserID = MyBase.Columns("LOG_UserID")
            Me.columnTYPE_ID = MyBase.Columns("TYPE_ID")
            Me.columnLOG_SubType = MyBase.Columns("LOG_SubType")
            Me.columnLOG_Mileage = MyBase.Columns("LOG_Mileage")
            Me.columnLOG_Cost = MyBase.Columns("LOG_Cost")
            Me.columnLOG_Gallons = MyBase.Columns("LOG_Gallons")
            Me.columnLOG_MPG = MyBase.Columns("LOG_MPG")
            Me.columnLOG_Comment = MyBase.Columns("LOG_Comment")
            Me.columnLOG_PoTicketNum = MyBase.Columns("LOG_PoTicketNum")
            Me.columnLOG_Miles = MyBase.Columns("LOG_Miles")
            Me.columnLOG_RecType = MyBase.Columns("LOG_RecType")
            Me.columnACCOUNT_ID = MyBase.Columns("ACCOUNT_ID")
            Me.columnLOG_TransType = MyBase.Columns("LOG_TransType")
            Me.columnLOG_Payee = MyBase.Columns("LOG_Payee")
            Me.columnLOG_Deductable = MyBase.Columns("LOG_Deductable")
            Me.columnLOG_ID = MyBase.Columns("LOG_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLOG_Assignee = New Global.System.Data.DataColumn("LOG_Assignee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Assignee)
            Me.columnLOG_Date = New Global.System.Data.DataColumn("LOG_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Date)
            Me.columnLOG_UserID = New Global.System.Data.DataColumn("LOG_UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_UserID)
            Me.columnTYPE_ID = New Global.System.Data.DataColumn("TYPE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_ID)
            Me.columnLOG_SubType = New Global.System.Data.DataColumn("LOG_SubType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_SubType)
            Me.columnLOG_Mileage = New Global.System.Data.DataColumn("LOG_Mileage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Mileage)
            Me.columnLOG_Cost = New Global.System.Data.DataColumn("LOG_Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Cost)
            Me.columnLOG_Gallons = New Global.System.Data.DataColumn("LOG_Gallons", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Gallons)
            Me.columnLOG_MPG = New Global.System.Data.DataColumn("LOG_MPG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_MPG)
            Me.columnLOG_Comment = New Global.System.Data.DataColumn("LOG_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Comment)
            Me.columnLOG_PoTicketNum = New Global.System.Data.DataColumn("LOG_PoTicketNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_PoTicketNum)
            Me.columnLOG_Miles = New Global.System.Data.DataColumn("LOG_Miles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Miles)
            Me.columnLOG_RecType = New Global.System.Data.DataColumn("LOG_RecType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_RecType)
            Me.columnACCOUNT_ID = New Global.System.Data.DataColumn("ACCOUNT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_ID)
            Me.columnLOG_TransType = New Global.System.Data.DataColumn("LOG_TransType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_TransType)
            Me.columnLOG_Payee = New Global.System.Data.DataColumn("LOG_Payee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Payee)
            Me.columnLOG_Deductable = New Global.System.Data.DataColumn("LOG_Deductable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_Deductable)
            Me.columnLOG_ID = New Global.System.Data.DataColumn("LOG_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOG_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLOG_ID}, true))
            Me.columnLOG_Assignee.MaxLength = 50
            Me.columnLOG_UserID.MaxLength = 50
            Me.columnLOG_SubType.MaxLength = 50
            Me.columnLOG_Comment.MaxLength = 50
            Me.columnLOG_PoTicketNum.MaxLength = 20
            Me.columnLOG_RecType.MaxLength = 15
            Me.columnLOG_TransType.MaxLength = 12
            Me.columnLOG_Payee.MaxLength = 50
            Me.columnLOG_ID.AllowDBNull = false
            Me.columnLOG_ID.Unique = true
            Me.columnLOG_ID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMaintLogRow() As tblMaintLogRow
            Return CType(Me.NewRow,tblMaintLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMaintLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMaintLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblMaintLogRowChangedEvent) Is Nothing) Then
                RaiseEvent tblMaintLogRowChanged(Me, New tblMaintLogRowChangeEvent(CType(e.Row,tblMaintLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMaintLogRowChangingEvent) Is Nothing) Then
                RaiseEvent tblMaintLogRowChanging(Me, New tblMaintLogRowChangeEvent(CType(e.Row,tblMaintLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMaintLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblMaintLogRowDeleted(Me, New tblMaintLogRowChangeEvent(CType(e.Row,tblMaintLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMaintLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblMaintLogRowDeleting(Me, New tblMaintLogRowChangeEvent(CType(e.Row,tblMaintLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMaintLogRow(ByVal row As tblMaintLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As K9ExpenseDataSet = New K9ExpenseDataSet()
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
            attribute2.FixedValue = "tblMaintLogDataTable"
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
        
        Private Sub tblMaintLogDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.LOG_IDColumn.ColumnName) Then
            End If
        End Sub
        
        Private Sub tblMaintLogDataTable_tblMaintLogRowChanging(ByVal sender As Object, ByVal e As tblMaintLogRowChangeEvent) Handles Me.tblMaintLogRowChanging
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblMaintRemDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMaintRem_ID As Global.System.Data.DataColumn
        
        Private columnMaintRem_Vehicle As Global.System.Data.DataColumn
        
        Private columnMaintRem_Miles As Global.System.Data.DataColumn
        
        Private columnMaintRem_TypeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMaintRem"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintRemRowChanging As tblMaintRemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintRemRowChanged As tblMaintRemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintRemRowDeleting As tblMaintRemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblMaintRemRowDeleted As tblMaintRemRowChangeEventHandler
        
    End Class
    
End Class
