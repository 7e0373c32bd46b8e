Option Strict Off
Option Explicit On

Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCheckDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCheckDataRow(ByVal row As tblCheckDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCheckDataRow(ByVal tblCheckDataID As String, ByVal tblCheckData_DBlevel As Double, ByVal tblCheckData_Date As Date) As tblCheckDataRow
            Dim rowtblCheckDataRow As tblCheckDataRow = CType(Me.NewRow,tblCheckDataRow)
            Dim columnValuesArray() As Object = New Object() {tblCheckDataID, tblCheckData_DBlevel, tblCheckData_Date}
            rowtblCheckDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCheckDataRow)
            Return rowtblCheckDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytblCheckDataID(ByVal tblCheckDataID As String) As tblCheckDataRow
            Return CType(Me.Rows.Find(New Object() {tblCheckDataID}),tblCheckDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCheckDataDataTable = CType(MyBase.Clone,tblCheckDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCheckDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntblCheckDataID = MyBase.Columns("tblCheckDataID")
            Me.columntblCheckData_DBlevel = MyBase.Columns("tblCheckData_DBlevel")
            Me.columntblCheckData_Date = MyBase.Columns("tblCheckData_Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntblCheckDataID = New Global.System.Data.DataColumn("tblCheckDataID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblCheckDataID)
            Me.columntblCheckData_DBlevel = New Global.System.Data.DataColumn("tblCheckData_DBlevel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblCheckData_DBlevel)
            Me.columntblCheckData_Date = New Global.System.Data.DataColumn("tblCheckData_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblCheckData_Date)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntblCheckDataID}, true))
            Me.columntblCheckDataID.AllowDBNull = false
            Me.columntblCheckDataID.Unique = true
            Me.columntblCheckDataID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCheckDataRow() As tblCheckDataRow
            Return CType(Me.NewRow,tblCheckDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCheckDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCheckDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblCheckDataRowChangedEvent) Is Nothing) Then
                RaiseEvent tblCheckDataRowChanged(Me, New tblCheckDataRowChangeEvent(CType(e.Row,tblCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblCheckDataRowChangingEvent) Is Nothing) Then
                RaiseEvent tblCheckDataRowChanging(Me, New tblCheckDataRowChangeEvent(CType(e.Row,tblCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblCheckDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblCheckDataRowDeleted(Me, New tblCheckDataRowChangeEvent(CType(e.Row,tblCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblCheckDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblCheckDataRowDeleting(Me, New tblCheckDataRowChangeEvent(CType(e.Row,tblCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCheckDataRow(ByVal row As tblCheckDataRow)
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
            attribute2.FixedValue = "tblCheckDataDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblACCOUNTRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblACCOUNT As tblACCOUNTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblACCOUNT = CType(Me.Table,tblACCOUNTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_ID() As Integer
            Get
                Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_Name' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_Holder() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_HolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_Holder' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_HolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_Number' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_RoutingNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_RoutingNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_RoutingNum' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_RoutingNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTYPE_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCTYPE_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCTYPE_ID' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCTYPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_Active' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_Balance' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_1' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_2' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCOUNT.ACCOUNT_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT_3' in table 'tblACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCOUNT.ACCOUNT_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblACCTYPERow() As tblACCTYPERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblACCTYPEtblACCOUNT")),tblACCTYPERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblACCTYPEtblACCOUNT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_NameNull()
            Me(Me.tabletblACCOUNT.ACCOUNT_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_HolderNull() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_HolderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_HolderNull()
            Me(Me.tabletblACCOUNT.ACCOUNT_HolderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_NumberNull() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_NumberNull()
            Me(Me.tabletblACCOUNT.ACCOUNT_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_RoutingNumNull() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_RoutingNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_RoutingNumNull()
            Me(Me.tabletblACCOUNT.ACCOUNT_RoutingNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCTYPE_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCTYPE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCTYPE_IDNull()
            Me(Me.tabletblACCOUNT.ACCTYPE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_ActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_ActiveNull()
            Me(Me.tabletblACCOUNT.ACCOUNT_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_BalanceNull() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_BalanceNull()
            Me(Me.tabletblACCOUNT.ACCOUNT_BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_1Null() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_1Null()
            Me(Me.tabletblACCOUNT.ACCOUNT_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_2Null() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_2Null()
            Me(Me.tabletblACCOUNT.ACCOUNT_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNT_3Null() As Boolean
            Return Me.IsNull(Me.tabletblACCOUNT.ACCOUNT_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNT_3Null()
            Me(Me.tabletblACCOUNT.ACCOUNT_3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblACCTYPERow
        Inherits Global.System.Data.DataRow
        
        Private tabletblACCTYPE As tblACCTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblACCTYPE = CType(Me.Table,tblACCTYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTYPE_ID() As Integer
            Get
                Return CType(Me(Me.tabletblACCTYPE.ACCTYPE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblACCTYPE.ACCTYPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTYPE_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCTYPE.ACCTYPE_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCTYPE_Type' in table 'tblACCTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCTYPE.ACCTYPE_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTYPE_Expl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCTYPE.ACCTYPE_ExplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCTYPE_Expl' in table 'tblACCTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCTYPE.ACCTYPE_ExplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTYPE_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCTYPE.ACCTYPE_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCTYPE_1' in table 'tblACCTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCTYPE.ACCTYPE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTYPE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCTYPE.ACCTYPE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCTYPE_2' in table 'tblACCTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCTYPE.ACCTYPE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCTYPE_3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblACCTYPE.ACCTYPE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCTYPE_3' in table 'tblACCTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblACCTYPE.ACCTYPE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCTYPE_TypeNull() As Boolean
            Return Me.IsNull(Me.tabletblACCTYPE.ACCTYPE_TypeColumn)
        End Function
        
    End Class
    
End Class
