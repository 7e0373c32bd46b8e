Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trainschedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trainheaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrainheader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trainexpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrainexp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trainmandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrainmand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trainsponsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrainspons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trainstarttimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrainstarttime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trainendtimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrainendtime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngSched_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngSched_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngSched_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngSched_Stamp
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As trainschedRow
            Get
                Return CType(Me.Rows(index),trainschedRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtrainschedRow(ByVal row As trainschedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtrainschedRow(ByVal trainschedID As String, ByVal traindate As Date, ByVal trainheader As String, ByVal trainexp As String, ByVal trainmand As String, ByVal trainspons As String, ByVal trainstarttime As Date, ByVal trainendtime As Date, ByVal TngSched_IsNew As Boolean, ByVal TngSched_Stamp As Date) As trainschedRow
            Dim rowtrainschedRow As trainschedRow = CType(Me.NewRow,trainschedRow)
            Dim columnValuesArray() As Object = New Object() {trainschedID, traindate, trainheader, trainexp, trainmand, trainspons, trainstarttime, trainendtime, TngSched_IsNew, TngSched_Stamp}
            rowtrainschedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtrainschedRow)
            Return rowtrainschedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytrainschedID(ByVal trainschedID As String) As trainschedRow
            Return CType(Me.Rows.Find(New Object() {trainschedID}),trainschedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As trainschedDataTable = CType(MyBase.Clone,trainschedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New trainschedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntrainschedID = MyBase.Columns("trainschedID")
            Me.columntraindate = MyBase.Columns("traindate")
            Me.columntrainheader = MyBase.Columns("trainheader")
            Me.columntrainexp = MyBase.Columns("trainexp")
            Me.columntrainmand = MyBase.Columns("trainmand")
            Me.columntrainspons = MyBase.Columns("trainspons")
            Me.columntrainstarttime = MyBase.Columns("trainstarttime")
            Me.columntrainendtime = MyBase.Columns("trainendtime")
            Me.columnTngSched_IsNew = MyBase.Columns("TngSched_IsNew")
            Me.columnTngSched_Stamp = MyBase.Columns("TngSched_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntrainschedID = New Global.System.Data.DataColumn("trainschedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrainschedID)
            Me.columntraindate = New Global.System.Data.DataColumn("traindate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntraindate)
            Me.columntrainheader = New Global.System.Data.DataColumn("trainheader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrainheader)
            Me.columntrainexp = New Global.System.Data.DataColumn("trainexp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrainexp)
            Me.columntrainmand = New Global.System.Data.DataColumn("trainmand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrainmand)
            Me.columntrainspons = New Global.System.Data.DataColumn("trainspons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrainspons)
            Me.columntrainstarttime = New Global.System.Data.DataColumn("trainstarttime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrainstarttime)
            Me.columntrainendtime = New Global.System.Data.DataColumn("trainendtime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrainendtime)
            Me.columnTngSched_IsNew = New Global.System.Data.DataColumn("TngSched_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngSched_IsNew)
            Me.columnTngSched_Stamp = New Global.System.Data.DataColumn("TngSched_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngSched_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntrainschedID}, true))
            Me.columntrainschedID.AllowDBNull = false
            Me.columntrainschedID.Unique = true
            Me.columntrainschedID.MaxLength = 50
            Me.columntrainheader.MaxLength = 50
            Me.columntrainexp.MaxLength = 50
            Me.columntrainmand.MaxLength = 50
            Me.columntrainspons.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtrainschedRow() As trainschedRow
            Return CType(Me.NewRow,trainschedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New trainschedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(trainschedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.trainschedRowChangedEvent) Is Nothing) Then
                RaiseEvent trainschedRowChanged(Me, New trainschedRowChangeEvent(CType(e.Row,trainschedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.trainschedRowChangingEvent) Is Nothing) Then
                RaiseEvent trainschedRowChanging(Me, New trainschedRowChangeEvent(CType(e.Row,trainschedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.trainschedRowDeletedEvent) Is Nothing) Then
                RaiseEvent trainschedRowDeleted(Me, New trainschedRowChangeEvent(CType(e.Row,trainschedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.trainschedRowDeletingEvent) Is Nothing) Then
                RaiseEvent trainschedRowDeleting(Me, New trainschedRowChangeEvent(CType(e.Row,trainschedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetrainschedRow(ByVal row As trainschedRow)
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
            attribute2.FixedValue = "trainschedDataTable"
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
    Partial Public Class treatmenttypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTreatTypes_Type As Global.System.Data.DataColumn
        
        Private columnTreatTypes_Expl As Global.System.Data.DataColumn
        
        Private columnTreatTypes_IsNew As Global.System.Data.DataColumn
        
        Private columnTreatTypes_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "treatmenttypes"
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
        Public ReadOnly Property TreatTypes_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatTypes_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreatTypes_ExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatTypes_Expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreatTypes_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatTypes_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreatTypes_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatTypes_Stamp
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As treatmenttypesRow
            Get
                Return CType(Me.Rows(index),treatmenttypesRow)
            End Get
        End Property
        
        Public Event treatmenttypesRowChanging As treatmenttypesRowChangeEventHandler
        
        Public Event treatmenttypesRowChanged As treatmenttypesRowChangeEventHandler
        
        Public Event treatmenttypesRowDeleting As treatmenttypesRowChangeEventHandler
        
        Public Event treatmenttypesRowDeleted As treatmenttypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtreatmenttypesRow(ByVal row As treatmenttypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtreatmenttypesRow(ByVal TreatTypes_Type As String, ByVal TreatTypes_Expl As String, ByVal TreatTypes_IsNew As Boolean, ByVal TreatTypes_Stamp As Date) As treatmenttypesRow
            Dim rowtreatmenttypesRow As treatmenttypesRow = CType(Me.NewRow,treatmenttypesRow)
            Dim columnValuesArray() As Object = New Object() {TreatTypes_Type, TreatTypes_Expl, TreatTypes_IsNew, TreatTypes_Stamp}
            rowtreatmenttypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtreatmenttypesRow)
            Return rowtreatmenttypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTreatTypes_Type(ByVal TreatTypes_Type As String) As treatmenttypesRow
            Return CType(Me.Rows.Find(New Object() {TreatTypes_Type}),treatmenttypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As treatmenttypesDataTable = CType(MyBase.Clone,treatmenttypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New treatmenttypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTreatTypes_Type = MyBase.Columns("TreatTypes_Type")
            Me.columnTreatTypes_Expl = MyBase.Columns("TreatTypes_Expl")
            Me.columnTreatTypes_IsNew = MyBase.Columns("TreatTypes_IsNew")
            Me.columnTreatTypes_Stamp = MyBase.Columns("TreatTypes_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTreatTypes_Type = New Global.System.Data.DataColumn("TreatTypes_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreatTypes_Type)
            Me.columnTreatTypes_Expl = New Global.System.Data.DataColumn("TreatTypes_Expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreatTypes_Expl)
            Me.columnTreatTypes_IsNew = New Global.System.Data.DataColumn("TreatTypes_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreatTypes_IsNew)
            Me.columnTreatTypes_Stamp = New Global.System.Data.DataColumn("TreatTypes_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreatTypes_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTreatTypes_Type}, true))
            Me.columnTreatTypes_Type.AllowDBNull = false
            Me.columnTreatTypes_Type.Unique = true
            Me.columnTreatTypes_Type.MaxLength = 50
            Me.columnTreatTypes_Expl.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtreatmenttypesRow() As treatmenttypesRow
            Return CType(Me.NewRow,treatmenttypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New treatmenttypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(treatmenttypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.treatmenttypesRowChangedEvent) Is Nothing) Then
                RaiseEvent treatmenttypesRowChanged(Me, New treatmenttypesRowChangeEvent(CType(e.Row,treatmenttypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.treatmenttypesRowChangingEvent) Is Nothing) Then
                RaiseEvent treatmenttypesRowChanging(Me, New treatmenttypesRowChangeEvent(CType(e.Row,treatmenttypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.treatmenttypesRowDeletedEvent) Is Nothing) Then
                RaiseEvent treatmenttypesRowDeleted(Me, New treatmenttypesRowChangeEvent(CType(e.Row,treatmenttypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.treatmenttypesRowDeletingEvent) Is Nothing) Then
                RaiseEvent treatmenttypesRowDeleting(Me, New treatmenttypesRowChangeEvent(CType(e.Row,treatmenttypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetreatmenttypesRow(ByVal row As treatmenttypesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
