Option Strict Off
Option Explicit On

Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblACCOUNTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblACCOUNTRow(ByVal ACCOUNT_Name As String, ByVal ACCOUNT_Holder As String, ByVal ACCOUNT_Number As String, ByVal ACCOUNT_RoutingNum As String, ByVal parenttblACCTYPERowBytblACCTYPEtblACCOUNT As tblACCTYPERow, ByVal ACCOUNT_Active As Boolean, ByVal ACCOUNT_Balance As Decimal, ByVal ACCOUNT_1 As String, ByVal ACCOUNT_2 As String, ByVal ACCOUNT_3 As String) As tblACCOUNTRow
            Dim rowtblACCOUNTRow As tblACCOUNTRow = CType(Me.NewRow,tblACCOUNTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ACCOUNT_Name, ACCOUNT_Holder, ACCOUNT_Number, ACCOUNT_RoutingNum, Nothing, ACCOUNT_Active, ACCOUNT_Balance, ACCOUNT_1, ACCOUNT_2, ACCOUNT_3}
            If (Not (parenttblACCTYPERowBytblACCTYPEtblACCOUNT) Is Nothing) Then
                columnValuesArray(5) = parenttblACCTYPERowBytblACCTYPEtblACCOUNT(0)
            End If
            rowtblACCOUNTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblACCOUNTRow)
            Return rowtblACCOUNTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCOUNT_ID(ByVal ACCOUNT_ID As Integer) As tblACCOUNTRow
            Return CType(Me.Rows.Find(New Object() {ACCOUNT_ID}),tblACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblACCOUNTDataTable = CType(MyBase.Clone,tblACCOUNTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblACCOUNTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCOUNT_ID = MyBase.Columns("ACCOUNT_ID")
            Me.columnACCOUNT_Name = MyBase.Columns("ACCOUNT_Name")
            Me.columnACCOUNT_Holder = MyBase.Columns("ACCOUNT_Holder")
            Me.columnACCOUNT_Number = MyBase.Columns("ACCOUNT_Number")
            Me.columnACCOUNT_RoutingNum = MyBase.Columns("ACCOUNT_RoutingNum")
            Me.columnACCTYPE_ID = MyBase.Columns("ACCTYPE_ID")
            Me.columnACCOUNT_Active = MyBase.Columns("ACCOUNT_Active")
            Me.columnACCOUNT_Balance = MyBase.Columns("ACCOUNT_Balance")
            Me.columnACCOUNT_1 = MyBase.Columns("ACCOUNT_1")
            Me.columnACCOUNT_2 = MyBase.Columns("ACCOUNT_2")
            Me.columnACCOUNT_3 = MyBase.Columns("ACCOUNT_3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCOUNT_ID = New Global.System.Data.DataColumn("ACCOUNT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_ID)
            Me.columnACCOUNT_Name = New Global.System.Data.DataColumn("ACCOUNT_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_Name)
            Me.columnACCOUNT_Holder = New Global.System.Data.DataColumn("ACCOUNT_Holder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_Holder)
            Me.columnACCOUNT_Number = New Global.System.Data.DataColumn("ACCOUNT_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_Number)
            Me.columnACCOUNT_RoutingNum = New Global.System.Data.DataColumn("ACCOUNT_RoutingNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_RoutingNum)
            Me.columnACCTYPE_ID = New Global.System.Data.DataColumn("ACCTYPE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTYPE_ID)
            Me.columnACCOUNT_Active = New Global.System.Data.DataColumn("ACCOUNT_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_Active)
            Me.columnACCOUNT_Balance = New Global.System.Data.DataColumn("ACCOUNT_Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_Balance)
            Me.columnACCOUNT_1 = New Global.System.Data.DataColumn("ACCOUNT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_1)
            Me.columnACCOUNT_2 = New Global.System.Data.DataColumn("ACCOUNT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_2)
            Me.columnACCOUNT_3 = New Global.System.Data.DataColumn("ACCOUNT_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCOUNT_ID}, true))
            Me.columnACCOUNT_ID.AutoIncrement = true
            Me.columnACCOUNT_ID.AllowDBNull = false
            Me.columnACCOUNT_ID.Unique = true
            Me.columnACCOUNT_Name.MaxLength = 50
            Me.columnACCOUNT_Holder.MaxLength = 50
            Me.columnACCOUNT_Number.MaxLength = 50
            Me.columnACCOUNT_RoutingNum.MaxLength = 50
            Me.columnACCOUNT_1.MaxLength = 50
            Me.columnACCOUNT_2.MaxLength = 50
            Me.columnACCOUNT_3.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblACCOUNTRow() As tblACCOUNTRow
            Return CType(Me.NewRow,tblACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblACCOUNTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblACCOUNTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblACCOUNTRowChangedEvent) Is Nothing) Then
                RaiseEvent tblACCOUNTRowChanged(Me, New tblACCOUNTRowChangeEvent(CType(e.Row,tblACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblACCOUNTRowChangingEvent) Is Nothing) Then
                RaiseEvent tblACCOUNTRowChanging(Me, New tblACCOUNTRowChangeEvent(CType(e.Row,tblACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblACCOUNTRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblACCOUNTRowDeleted(Me, New tblACCOUNTRowChangeEvent(CType(e.Row,tblACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblACCOUNTRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblACCOUNTRowDeleting(Me, New tblACCOUNTRowChangeEvent(CType(e.Row,tblACCOUNTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblACCOUNTRow(ByVal row As tblACCOUNTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As K9ExpenseDataSet = New K9ExpenseDataSet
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
            attribute2.FixedValue = "tblACCOUNTDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblACCTYPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCTYPE_ID As Global.System.Data.DataColumn
        
        Private columnACCTYPE_Type As Global.System.Data.DataColumn
        
        Private columnACCTYPE_Expl As Global.System.Data.DataColumn
        
        Private columnACCTYPE_1 As Global.System.Data.DataColumn
        
        Private columnACCTYPE_2 As Global.System.Data.DataColumn
        
        Private columnACCTYPE_3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblACCTYPE"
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
        Public ReadOnly Property ACCTYPE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTYPE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCTYPE_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTYPE_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCTYPE_ExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTYPE_Expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCTYPE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTYPE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCTYPE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTYPE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCTYPE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTYPE_3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblACCTYPERow
            Get
                Return CType(Me.Rows(index),tblACCTYPERow)
            End Get
        End Property
        
        Public Event tblACCTYPERowChanging As tblACCTYPERowChangeEventHandler
        
        Public Event tblACCTYPERowChanged As tblACCTYPERowChangeEventHandler
        
        Public Event tblACCTYPERowDeleting As tblACCTYPERowChangeEventHandler
        
        Public Event tblACCTYPERowDeleted As tblACCTYPERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblACCTYPERow(ByVal row As tblACCTYPERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblACCTYPERow(ByVal ACCTYPE_Type As String, ByVal ACCTYPE_Expl As String, ByVal ACCTYPE_1 As String, ByVal ACCTYPE_2 As String, ByVal ACCTYPE_3 As String) As tblACCTYPERow
            Dim rowtblACCTYPERow As tblACCTYPERow = CType(Me.NewRow,tblACCTYPERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ACCTYPE_Type, ACCTYPE_Expl, ACCTYPE_1, ACCTYPE_2, ACCTYPE_3}
            rowtblACCTYPERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblACCTYPERow)
            Return rowtblACCTYPERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACCTYPE_ID(ByVal ACCTYPE_ID As Integer) As tblACCTYPERow
            Return CType(Me.Rows.Find(New Object() {ACCTYPE_ID}),tblACCTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblACCTYPEDataTable = CType(MyBase.Clone,tblACCTYPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblACCTYPEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCTYPE_ID = MyBase.Columns("ACCTYPE_ID")
            Me.columnACCTYPE_Type = MyBase.Columns("ACCTYPE_Type")
            Me.columnACCTYPE_Expl = MyBase.Columns("ACCTYPE_Expl")
            Me.columnACCTYPE_1 = MyBase.Columns("ACCTYPE_1")
            Me.columnACCTYPE_2 = MyBase.Columns("ACCTYPE_2")
            Me.columnACCTYPE_3 = MyBase.Columns("ACCTYPE_3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCTYPE_ID = New Global.System.Data.DataColumn("ACCTYPE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTYPE_ID)
            Me.columnACCTYPE_Type = New Global.System.Data.DataColumn("ACCTYPE_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTYPE_Type)
            Me.columnACCTYPE_Expl = New Global.System.Data.DataColumn("ACCTYPE_Expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTYPE_Expl)
            Me.columnACCTYPE_1 = New Global.System.Data.DataColumn("ACCTYPE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTYPE_1)
            Me.columnACCTYPE_2 = New Global.System.Data.DataColumn("ACCTYPE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTYPE_2)
            Me.columnACCTYPE_3 = New Global.System.Data.DataColumn("ACCTYPE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCTYPE_3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACCTYPE_ID}, true))
            Me.columnACCTYPE_ID.AutoIncrement = true
            Me.columnACCTYPE_ID.AllowDBNull = false
            Me.columnACCTYPE_ID.Unique = true
            Me.columnACCTYPE_Type.MaxLength = 20
            Me.columnACCTYPE_Expl.MaxLength = 50
            Me.columnACCTYPE_1.MaxLength = 50
            Me.columnACCTYPE_2.MaxLength = 50
            Me.columnACCTYPE_3.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblACCTYPERow() As tblACCTYPERow
            Return CType(Me.NewRow,tblACCTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblACCTYPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblACCTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblACCTYPERowChangedEvent) Is Nothing) Then
                RaiseEvent tblACCTYPERowChanged(Me, New tblACCTYPERowChangeEvent(CType(e.Row,tblACCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblACCTYPERowChangingEvent) Is Nothing) Then
                RaiseEvent tblACCTYPERowChanging(Me, New tblACCTYPERowChangeEvent(CType(e.Row,tblACCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblACCTYPERowDeletedEvent) Is Nothing) Then
                RaiseEvent tblACCTYPERowDeleted(Me, New tblACCTYPERowChangeEvent(CType(e.Row,tblACCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblACCTYPERowDeletingEvent) Is Nothing) Then
                RaiseEvent tblACCTYPERowDeleting(Me, New tblACCTYPERowChangeEvent(CType(e.Row,tblACCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblACCTYPERow(ByVal row As tblACCTYPERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
