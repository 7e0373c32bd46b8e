Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trainingactsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTngAct_ID = New Global.System.Data.DataColumn("TngAct_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_ID)
            Me.columnTNG_ID = New Global.System.Data.DataColumn("TNG_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_ID)
            Me.columnTngAct_Type = New Global.System.Data.DataColumn("TngAct_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Type)
            Me.columnTngAct_Amount = New Global.System.Data.DataColumn("TngAct_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Amount)
            Me.columnTngAct_Unit = New Global.System.Data.DataColumn("TngAct_Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Unit)
            Me.columnTngAct_Date = New Global.System.Data.DataColumn("TngAct_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Date)
            Me.columnTngAct_Wgt = New Global.System.Data.DataColumn("TngAct_Wgt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Wgt)
            Me.columnTngAct_WgtUnit = New Global.System.Data.DataColumn("TngAct_WgtUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_WgtUnit)
            Me.columnTngAct_WgtLbs = New Global.System.Data.DataColumn("TngAct_WgtLbs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_WgtLbs)
            Me.columnTngAct_BakeTime = New Global.System.Data.DataColumn("TngAct_BakeTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_BakeTime)
            Me.columnTngAct_Located = New Global.System.Data.DataColumn("TngAct_Located", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Located)
            Me.columnTngAct_Released = New Global.System.Data.DataColumn("TngAct_Released", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Released)
            Me.columnTngAct_EngProperly = New Global.System.Data.DataColumn("TngAct_EngProperly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_EngProperly)
            Me.columnTngAct_HideLoc = New Global.System.Data.DataColumn("TngAct_HideLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_HideLoc)
            Me.columnTngAct_NarcLoc = New Global.System.Data.DataColumn("TngAct_NarcLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_NarcLoc)
            Me.columnTngAct_Performance = New Global.System.Data.DataColumn("TngAct_Performance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Performance)
            Me.columnTngAct_Hgt = New Global.System.Data.DataColumn("TngAct_Hgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Hgt)
            Me.columnTngAct_Depth = New Global.System.Data.DataColumn("TngAct_Depth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Depth)
            Me.columnTngAct_Note = New Global.System.Data.DataColumn("TngAct_Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Note)
            Me.columnTngAct_HasParent = New Global.System.Data.DataColumn("TngAct_HasParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_HasParent)
            Me.columnTngAct_IsNew = New Global.System.Data.DataColumn("TngAct_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_IsNew)
            Me.columnTngAct_Stamp = New Global.System.Data.DataColumn("TngAct_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_Stamp)
            Me.columnTngAct_SearchEval = New Global.System.Data.DataColumn("TngAct_SearchEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_SearchEval)
            Me.columnTngAct_IndicateEval = New Global.System.Data.DataColumn("TngAct_IndicateEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_IndicateEval)
            Me.columnTngAct_DifficultyEval = New Global.System.Data.DataColumn("TngAct_DifficultyEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_DifficultyEval)
            Me.columnTngAct_TrackDistFt = New Global.System.Data.DataColumn("TngAct_TrackDistFt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_TrackDistFt)
            Me.columnTngAct_TrackScentItemUsed = New Global.System.Data.DataColumn("TngAct_TrackScentItemUsed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_TrackScentItemUsed)
            Me.columnTngAct_TrackScentItem = New Global.System.Data.DataColumn("TngAct_TrackScentItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_TrackScentItem)
            Me.columnTngAct_DistractionExpl = New Global.System.Data.DataColumn("TngAct_DistractionExpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_DistractionExpl)
            Me.columnTngAct_TrackDistType = New Global.System.Data.DataColumn("TngAct_TrackDistType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_TrackDistType)
            Me.columnTngAct_TrackDistCommon = New Global.System.Data.DataColumn("TngAct_TrackDistCommon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTngAct_TrackDistCommon)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTngAct_ID}, true))
            Me.columnTngAct_ID.AllowDBNull = false
            Me.columnTngAct_ID.Unique = true
            Me.columnTngAct_ID.MaxLength = 50
            Me.columnTNG_ID.MaxLength = 50
            Me.columnTngAct_Type.MaxLength = 40
            Me.columnTngAct_Unit.MaxLength = 50
            Me.columnTngAct_WgtUnit.MaxLength = 20
            Me.columnTngAct_BakeTime.MaxLength = 50
            Me.columnTngAct_EngProperly.MaxLength = 35
            Me.columnTngAct_HideLoc.MaxLength = 50
            Me.columnTngAct_NarcLoc.MaxLength = 50
            Me.columnTngAct_Performance.MaxLength = 50
            Me.columnTngAct_Hgt.MaxLength = 20
            Me.columnTngAct_Depth.MaxLength = 20
            Me.columnTngAct_Note.MaxLength = 536870910
            Me.columnTngAct_TrackScentItem.MaxLength = 50
            Me.columnTngAct_DistractionExpl.MaxLength = 50
            Me.columnTngAct_TrackDistType.MaxLength = 25
            Me.columnTngAct_TrackDistCommon.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtrainingactsRow() As trainingactsRow
            Return CType(Me.NewRow,trainingactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New trainingactsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(trainingactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.trainingactsRowChangedEvent) Is Nothing) Then
                RaiseEvent trainingactsRowChanged(Me, New trainingactsRowChangeEvent(CType(e.Row,trainingactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.trainingactsRowChangingEvent) Is Nothing) Then
                RaiseEvent trainingactsRowChanging(Me, New trainingactsRowChangeEvent(CType(e.Row,trainingactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.trainingactsRowDeletedEvent) Is Nothing) Then
                RaiseEvent trainingactsRowDeleted(Me, New trainingactsRowChangeEvent(CType(e.Row,trainingactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.trainingactsRowDeletingEvent) Is Nothing) Then
                RaiseEvent trainingactsRowDeleting(Me, New trainingactsRowChangeEvent(CType(e.Row,trainingactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetrainingactsRow(ByVal row As trainingactsRow)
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
            attribute2.FixedValue = "trainingactsDataTable"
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
    Partial Public Class trainingaidsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTngAids_ID As Global.System.Data.DataColumn
        
        Private columnTngAids_Type As Global.System.Data.DataColumn
        
        Private columnTngAids_Wgt As Global.System.Data.DataColumn
        
        Private columnTngAids_ContainerWgt As Global.System.Data.DataColumn
        
        Private columnTngAids_DateRec As Global.System.Data.DataColumn
        
        Private columnTngAids_RecFrom As Global.System.Data.DataColumn
        
        Private columnTngAids_OrigCaseNum As Global.System.Data.DataColumn
        
        Private columnTngAids_AssnTo As Global.System.Data.DataColumn
        
        Private columnTngAids_AssDate As Global.System.Data.DataColumn
        
        Private columnTngAids_FinWgt As Global.System.Data.DataColumn
        
        Private columnTngAids_DateRet As Global.System.Data.DataColumn
        
        Private columnTngAids_RetTo As Global.System.Data.DataColumn
        
        Private columnTngAids_ContainerType As Global.System.Data.DataColumn
        
        Private columnTngAids_WgtUnit As Global.System.Data.DataColumn
        
        Private columnTngAids_ContWgtUnit As Global.System.Data.DataColumn
        
        Private columnTngAids_Active As Global.System.Data.DataColumn
        
        Private columnextra1 As Global.System.Data.DataColumn
        
        Private columnextra2 As Global.System.Data.DataColumn
        
        Private columnTngAids_IsNew As Global.System.Data.DataColumn
        
        Private columnTngAids_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "trainingaids"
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
        Public ReadOnly Property TngAids_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_WgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_Wgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_ContainerWgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_ContainerWgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_DateRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_DateRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_RecFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_RecFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_OrigCaseNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_OrigCaseNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_AssnToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_AssnTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_AssDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_AssDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_FinWgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_FinWgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_DateRetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_DateRet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_RetToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_RetTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_ContainerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_ContainerType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_WgtUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_WgtUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_ContWgtUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_ContWgtUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_Active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property extra1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnextra1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property extra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnextra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAids_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAids_Stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As trainingaidsRow
            Get
                Return CType(Me.Rows(index),trainingaidsRow)
            End Get
        End Property
        
        Public Event trainingaidsRowChanging As trainingaidsRowChangeEventHandler
        
        Public Event trainingaidsRowChanged As trainingaidsRowChangeEventHandler
        
        Public Event trainingaidsRowDeleting As trainingaidsRowChangeEventHandler
        
        Public Event trainingaidsRowDeleted As trainingaidsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtrainingaidsRow(ByVal row As trainingaidsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtrainingaidsRow( _
                    ByVal TngAids_ID As String,  _
                    ByVal TngAids_Type As String,  _
                    ByVal TngAids_Wgt As Decimal,  _
                    ByVal TngAids_ContainerWgt As Decimal,  _
                    ByVal TngAids_DateRec As Date,  _
                    ByVal TngAids_RecFrom As String,  _
                    ByVal TngAids_OrigCaseNum As String,  _
                    ByVal TngAids_AssnTo As String,  _
                    ByVal TngAids_AssDate As String,  _
                    ByVal TngAids_FinWgt As Decimal,  _
                    ByVal TngAids_DateRet As Date,  _
                    ByVal TngAids_RetTo As String,  _
                    ByVal TngAids_ContainerType As String,  _
                    ByVal TngAids_WgtUnit As String,  _
                    ByVal TngAids_ContWgtUnit As String,  _
                    ByVal TngAids_Active As String,  _
                    ByVal extra1 As String,  _
                    ByVal extra2 As String,  _
                    ByVal TngAids_IsNew As Boolean,  _
                    ByVal TngAids_Stamp As Date) As trainingaidsRow
            Dim rowtrainingaidsRow As trainingaidsRow = CType(Me.NewRow,trainingaidsRow)
            Dim columnValuesArray() As Object = New Object() {TngAids_ID, TngAids_Type, TngAids_Wgt, TngAids_ContainerWgt, TngAids_DateRec, TngAids_RecFrom, TngAids_OrigCaseNum, TngAids_AssnTo, TngAids_AssDate, TngAids_FinWgt, TngAids_DateRet, TngAids_RetTo, TngAids_ContainerType, TngAids_WgtUnit, TngAids_ContWgtUnit, TngAids_Active, extra1, extra2, TngAids_IsNew, TngAids_Stamp}
            rowtrainingaidsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtrainingaidsRow)
            Return rowtrainingaidsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTngAids_ID(ByVal TngAids_ID As String) As trainingaidsRow
            Return CType(Me.Rows.Find(New Object() {TngAids_ID}),trainingaidsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As trainingaidsDataTable = CType(MyBase.Clone,trainingaidsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New trainingaidsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTngAids_ID = MyBase.Columns("TngAids_ID")
            Me.columnTngAids_Type = MyBase.Columns("TngAids_Type")
            Me.columnTngAids_Wgt = MyBase.Columns("TngAids_Wgt")
            Me.columnTngAids_ContainerWgt = MyBase.Columns("TngAids_ContainerWgt")
            Me.columnTngAids_DateRec = MyBase.Columns("TngAids_DateRec")
            Me.columnTngAids_RecFrom = MyBase.Columns("TngAids_RecFrom")
            Me.columnTngAids_OrigCaseNum = MyBase.Columns("TngAids_OrigCaseNum")
            Me.columnTngAids_AssnTo = MyBase.Columns("TngAids_AssnTo")
            Me.columnTngAids_AssDate = MyBase.Columns("TngAids_AssDate")
            Me.columnTngAids_FinWgt = MyBase.Columns("TngAids_FinWgt")
            Me.columnTngAids_DateRet = MyBase.Columns("TngAids_DateRet")
            Me.columnTngAids_RetTo = MyBase.Columns("TngAids_RetTo")
            Me.columnTngAids_ContainerType = MyBase.Columns("TngAids_ContainerType")
            Me.columnTngAids_WgtUnit = MyBase.Columns("TngAids_WgtUnit")
            Me.columnTngAids_ContWgtUnit = MyBase.Columns("TngAids_ContWgtUnit")
            Me.columnTngAids_Active = MyBase.Columns("TngAids_Active")
            Me.columnextra1 = MyBase.Columns("extra1")
            Me.columnextra2 = MyBase.Columns("extra2")
            Me.columnTngAids_IsNew = MyBase.Columns("TngAids_IsNew")
            Me.columnTngAids_Stamp = MyBase.Columns("TngAids_Stamp")
        End Sub
        
    End Class
    
End Class
