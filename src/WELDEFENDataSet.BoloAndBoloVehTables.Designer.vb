Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoloDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBolo_ID As Global.System.Data.DataColumn
        
        Private columnBolo_Name As Global.System.Data.DataColumn
        
        Private columnBolo_DOB As Global.System.Data.DataColumn
        
        Private columnBolo_SSN As Global.System.Data.DataColumn
        
        Private columnBolo_Gender As Global.System.Data.DataColumn
        
        Private columnBolo_Race As Global.System.Data.DataColumn
        
        Private columnBolo_Hgt As Global.System.Data.DataColumn
        
        Private columnBolo_Wgt As Global.System.Data.DataColumn
        
        Private columnBolo_EyeColor As Global.System.Data.DataColumn
        
        Private columnBolo_HairColor As Global.System.Data.DataColumn
        
        Private columnBoloVeh_ID As Global.System.Data.DataColumn
        
        Private columnBolo_Reason As Global.System.Data.DataColumn
        
        Private columnBolo_Notes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoloDataTable = CType(MyBase.Clone,BoloDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoloDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBolo_ID = MyBase.Columns("Bolo_ID")
            Me.columnBolo_Name = MyBase.Columns("Bolo_Name")
            Me.columnBolo_DOB = MyBase.Columns("Bolo_DOB")
            Me.columnBolo_SSN = MyBase.Columns("Bolo_SSN")
            Me.columnBolo_Gender = MyBase.Columns("Bolo_Gender")
            Me.columnBolo_Race = MyBase.Columns("Bolo_Race")
            Me.columnBolo_Hgt = MyBase.Columns("Bolo_Hgt")
            Me.columnBolo_Wgt = MyBase.Columns("Bolo_Wgt")
            Me.columnBolo_EyeColor = MyBase.Columns("Bolo_EyeColor")
            Me.columnBolo_HairColor = MyBase.Columns("Bolo_HairColor")
            Me.columnBoloVeh_ID = MyBase.Columns("BoloVeh_ID")
            Me.columnBolo_Reason = MyBase.Columns("Bolo_Reason")
            Me.columnBolo_Notes = MyBase.Columns("Bolo_Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBolo_ID = New Global.System.Data.DataColumn("Bolo_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_ID)
            Me.columnBolo_Name = New Global.System.Data.DataColumn("Bolo_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Name)
            Me.columnBolo_DOB = New Global.System.Data.DataColumn("Bolo_DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_DOB)
            Me.columnBolo_SSN = New Global.System.Data.DataColumn("Bolo_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_SSN)
            Me.columnBolo_Gender = New Global.System.Data.DataColumn("Bolo_Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Gender)
            Me.columnBolo_Race = New Global.System.Data.DataColumn("Bolo_Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Race)
            Me.columnBolo_Hgt = New Global.System.Data.DataColumn("Bolo_Hgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Hgt)
            Me.columnBolo_Wgt = New Global.System.Data.DataColumn("Bolo_Wgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Wgt)
            Me.columnBolo_EyeColor = New Global.System.Data.DataColumn("Bolo_EyeColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_EyeColor)
            Me.columnBolo_HairColor = New Global.System.Data.DataColumn("Bolo_HairColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_HairColor)
            Me.columnBoloVeh_ID = New Global.System.Data.DataColumn("BoloVeh_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_ID)
            Me.columnBolo_Reason = New Global.System.Data.DataColumn("Bolo_Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Reason)
            Me.columnBolo_Notes = New Global.System.Data.DataColumn("Bolo_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Notes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBolo_ID}, true))
            Me.columnBolo_ID.AllowDBNull = false
            Me.columnBolo_ID.Unique = true
            Me.columnBolo_ID.MaxLength = 50
            Me.columnBolo_Name.MaxLength = 120
            Me.columnBolo_SSN.MaxLength = 11
            Me.columnBolo_Gender.MaxLength = 1
            Me.columnBolo_Race.MaxLength = 20
            Me.columnBolo_Hgt.MaxLength = 5
            Me.columnBolo_Wgt.MaxLength = 5
            Me.columnBolo_EyeColor.MaxLength = 7
            Me.columnBolo_HairColor.MaxLength = 7
            Me.columnBoloVeh_ID.MaxLength = 50
            Me.columnBolo_Reason.MaxLength = 50
            Me.columnBolo_Notes.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBoloRow() As BoloRow
            Return CType(Me.NewRow,BoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoloRowChangedEvent) Is Nothing) Then
                RaiseEvent BoloRowChanged(Me, New BoloRowChangeEvent(CType(e.Row,BoloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoloRowChangingEvent) Is Nothing) Then
                RaiseEvent BoloRowChanging(Me, New BoloRowChangeEvent(CType(e.Row,BoloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoloRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoloRowDeleted(Me, New BoloRowChangeEvent(CType(e.Row,BoloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoloRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoloRowDeleting(Me, New BoloRowChangeEvent(CType(e.Row,BoloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBoloRow(ByVal row As BoloRow)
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
            attribute2.FixedValue = "BoloDataTable"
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
    Partial Public Class BoloVehDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBoloVeh_ID As Global.System.Data.DataColumn
        
        Private columnBoloVeh_LICnum As Global.System.Data.DataColumn
        
        Private columnBoloVeh_LICstate As Global.System.Data.DataColumn
        
        Private columnBoloVeh_VEHyear As Global.System.Data.DataColumn
        
        Private columnBoloVeh_VEHmake As Global.System.Data.DataColumn
        
        Private columnBoloVeh_VEHmodel As Global.System.Data.DataColumn
        
        Private columnBoloVeh_VEHstyle As Global.System.Data.DataColumn
        
        Private columnBoloVeh_VIN As Global.System.Data.DataColumn
        
        Private columnBoloVeh_color1 As Global.System.Data.DataColumn
        
        Private columnBoloVeh_color2 As Global.System.Data.DataColumn
        
        Private columnBolo_Id As Global.System.Data.DataColumn
        
        Private columnBoloVeh_Reason As Global.System.Data.DataColumn
        
        Private columnBoloVeh_Notes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoloVeh"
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
        Public ReadOnly Property BoloVeh_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_LICnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_LICnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_LICstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_LICstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_VEHyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_VEHyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_VEHmakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_VEHmake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_VEHmodelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_VEHmodel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_VEHstyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_VEHstyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_VINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_VIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_color1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_color1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_color2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_color2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bolo_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBolo_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_ReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_Reason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoloVeh_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoloVeh_Notes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoloVehRow
            Get
                Return CType(Me.Rows(index),BoloVehRow)
            End Get
        End Property
        
        Public Event BoloVehRowChanging As BoloVehRowChangeEventHandler
        
        Public Event BoloVehRowChanged As BoloVehRowChangeEventHandler
        
        Public Event BoloVehRowDeleting As BoloVehRowChangeEventHandler
        
        Public Event BoloVehRowDeleted As BoloVehRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBoloVehRow(ByVal row As BoloVehRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBoloVehRow( _
                    ByVal BoloVeh_ID As String,  _
                    ByVal BoloVeh_LICnum As String,  _
                    ByVal BoloVeh_LICstate As String,  _
                    ByVal BoloVeh_VEHyear As String,  _
                    ByVal BoloVeh_VEHmake As String,  _
                    ByVal BoloVeh_VEHmodel As String,  _
                    ByVal BoloVeh_VEHstyle As String,  _
                    ByVal BoloVeh_VIN As String,  _
                    ByVal BoloVeh_color1 As String,  _
                    ByVal BoloVeh_color2 As String,  _
                    ByVal Bolo_Id As String,  _
                    ByVal BoloVeh_Reason As String,  _
                    ByVal BoloVeh_Notes As String) As BoloVehRow
            Dim rowBoloVehRow As BoloVehRow = CType(Me.NewRow,BoloVehRow)
            Dim columnValuesArray() As Object = New Object() {BoloVeh_ID, BoloVeh_LICnum, BoloVeh_LICstate, BoloVeh_VEHyear, BoloVeh_VEHmake, BoloVeh_VEHmodel, BoloVeh_VEHstyle, BoloVeh_VIN, BoloVeh_color1, BoloVeh_color2, Bolo_Id, BoloVeh_Reason, BoloVeh_Notes}
            rowBoloVehRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoloVehRow)
            Return rowBoloVehRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBoloVeh_ID(ByVal BoloVeh_ID As String) As BoloVehRow
            Return CType(Me.Rows.Find(New Object() {BoloVeh_ID}),BoloVehRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoloVehDataTable = CType(MyBase.Clone,BoloVehDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoloVehDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBoloVeh_ID = MyBase.Columns("BoloVeh_ID")
            Me.columnBoloVeh_LICnum = MyBase.Columns("BoloVeh_LICnum")
            Me.columnBoloVeh_LICstate = MyBase.Columns("BoloVeh_LICstate")
            Me.columnBoloVeh_VEHyear = MyBase.Columns("BoloVeh_VEHyear")
            Me.columnBoloVeh_VEHmake = MyBase.Columns("BoloVeh_VEHmake")
            Me.columnBoloVeh_VEHmodel = MyBase.Columns("BoloVeh_VEHmodel")
            Me.columnBoloVeh_VEHstyle = MyBase.Columns("BoloVeh_VEHstyle")
            Me.columnBoloVeh_VIN = MyBase.Columns("BoloVeh_VIN")
            Me.columnBoloVeh_color1 = MyBase.Columns("BoloVeh_color1")
            Me.columnBoloVeh_color2 = MyBase.Columns("BoloVeh_color2")
            Me.columnBolo_Id = MyBase.Columns("Bolo_Id")
            Me.columnBoloVeh_Reason = MyBase.Columns("BoloVeh_Reason")
            Me.columnBoloVeh_Notes = MyBase.Columns("BoloVeh_Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBoloVeh_ID = New Global.System.Data.DataColumn("BoloVeh_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_ID)
            Me.columnBoloVeh_LICnum = New Global.System.Data.DataColumn("BoloVeh_LICnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_LICnum)
            Me.columnBoloVeh_LICstate = New Global.System.Data.DataColumn("BoloVeh_LICstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_LICstate)
            Me.columnBoloVeh_VEHyear = New Global.System.Data.DataColumn("BoloVeh_VEHyear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_VEHyear)
            Me.columnBoloVeh_VEHmake = New Global.System.Data.DataColumn("BoloVeh_VEHmake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_VEHmake)
            Me.columnBoloVeh_VEHmodel = New Global.System.Data.DataColumn("BoloVeh_VEHmodel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_VEHmodel)
            Me.columnBoloVeh_VEHstyle = New Global.System.Data.DataColumn("BoloVeh_VEHstyle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_VEHstyle)
            Me.columnBoloVeh_VIN = New Global.System.Data.DataColumn("BoloVeh_VIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_VIN)
            Me.columnBoloVeh_color1 = New Global.System.Data.DataColumn("BoloVeh_color1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_color1)
            Me.columnBoloVeh_color2 = New Global.System.Data.DataColumn("BoloVeh_color2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_color2)
            Me.columnBolo_Id = New Global.System.Data.DataColumn("Bolo_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolo_Id)
            Me.columnBoloVeh_Reason = New Global.System.Data.DataColumn("BoloVeh_Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_Reason)
            Me.columnBoloVeh_Notes = New Global.System.Data.DataColumn("BoloVeh_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoloVeh_Notes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBoloVeh_ID}, true))
            Me.columnBoloVeh_ID.AllowDBNull = false
            Me.columnBoloVeh_ID.Unique = true
            Me.columnBoloVeh_ID.MaxLength = 50
            Me.columnBoloVeh_LICnum.MaxLength = 50
            Me.columnBoloVeh_LICstate.MaxLength = 50
            Me.columnBoloVeh_VEHyear.MaxLength = 50
            Me.columnBoloVeh_VEHmake.MaxLength = 50
            Me.columnBoloVeh_VEHmodel.MaxLength = 50
            Me.columnBoloVeh_VEHstyle.MaxLength = 50
            Me.columnBoloVeh_VIN.MaxLength = 50
            Me.columnBoloVeh_color1.MaxLength = 10
            Me.columnBoloVeh_color2.MaxLength = 10
            Me.columnBolo_Id.MaxLength = 50
            Me.columnBoloVeh_Reason.MaxLength = 50
            Me.columnBoloVeh_Notes.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBoloVehRow() As BoloVehRow
            Return CType(Me.NewRow,BoloVehRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoloVehRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoloVehRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoloVehRowChangedEvent) Is Nothing) Then
                RaiseEvent BoloVehRowChanged(Me, New BoloVehRowChangeEvent(CType(e.Row,BoloVehRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoloVehRowChangingEvent) Is Nothing) Then
                RaiseEvent BoloVehRowChanging(Me, New BoloVehRowChangeEvent(CType(e.Row,BoloVehRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoloVehRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoloVehRowDeleted(Me, New BoloVehRowChangeEvent(CType(e.Row,BoloVehRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoloVehRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoloVehRowDeleting(Me, New BoloVehRowChangeEvent(CType(e.Row,BoloVehRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBoloVehRow(ByVal row As BoloVehRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
