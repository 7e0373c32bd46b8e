Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class teamtypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTeamtype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTeamtype = New Global.System.Data.DataColumn("Teamtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeamtype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTeamtype}, true))
            Me.columnTeamtype.AllowDBNull = false
            Me.columnTeamtype.Unique = true
            Me.columnTeamtype.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewteamtypesRow() As teamtypesRow
            Return CType(Me.NewRow,teamtypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New teamtypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(teamtypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.teamtypesRowChangedEvent) Is Nothing) Then
                RaiseEvent teamtypesRowChanged(Me, New teamtypesRowChangeEvent(CType(e.Row,teamtypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.teamtypesRowChangingEvent) Is Nothing) Then
                RaiseEvent teamtypesRowChanging(Me, New teamtypesRowChangeEvent(CType(e.Row,teamtypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.teamtypesRowDeletedEvent) Is Nothing) Then
                RaiseEvent teamtypesRowDeleted(Me, New teamtypesRowChangeEvent(CType(e.Row,teamtypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.teamtypesRowDeletingEvent) Is Nothing) Then
                RaiseEvent teamtypesRowDeleting(Me, New teamtypesRowChangeEvent(CType(e.Row,teamtypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveteamtypesRow(ByVal row As teamtypesRow)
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
            attribute2.FixedValue = "teamtypesDataTable"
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
    Partial Public Class trainingactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTngAct_ID As Global.System.Data.DataColumn
        
        Private columnTNG_ID As Global.System.Data.DataColumn
        
        Private columnTngAct_Type As Global.System.Data.DataColumn
        
        Private columnTngAct_Amount As Global.System.Data.DataColumn
        
        Private columnTngAct_Unit As Global.System.Data.DataColumn
        
        Private columnTngAct_Date As Global.System.Data.DataColumn
        
        Private columnTngAct_Wgt As Global.System.Data.DataColumn
        
        Private columnTngAct_WgtUnit As Global.System.Data.DataColumn
        
        Private columnTngAct_WgtLbs As Global.System.Data.DataColumn
        
        Private columnTngAct_BakeTime As Global.System.Data.DataColumn
        
        Private columnTngAct_Located As Global.System.Data.DataColumn
        
        Private columnTngAct_Released As Global.System.Data.DataColumn
        
        Private columnTngAct_EngProperly As Global.System.Data.DataColumn
        
        Private columnTngAct_HideLoc As Global.System.Data.DataColumn
        
        Private columnTngAct_NarcLoc As Global.System.Data.DataColumn
        
        Private columnTngAct_Performance As Global.System.Data.DataColumn
        
        Private columnTngAct_Hgt As Global.System.Data.DataColumn
        
        Private columnTngAct_Depth As Global.System.Data.DataColumn
        
        Private columnTngAct_Note As Global.System.Data.DataColumn
        
        Private columnTngAct_HasParent As Global.System.Data.DataColumn
        
        Private columnTngAct_IsNew As Global.System.Data.DataColumn
        
        Private columnTngAct_Stamp As Global.System.Data.DataColumn
        
        Private columnTngAct_SearchEval As Global.System.Data.DataColumn
        
        Private columnTngAct_IndicateEval As Global.System.Data.DataColumn
        
        Private columnTngAct_DifficultyEval As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackDistFt As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackScentItemUsed As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackScentItem As Global.System.Data.DataColumn
        
        Private columnTngAct_DistractionExpl As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackDistType As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackDistCommon As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "trainingacts"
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
        Public ReadOnly Property TngAct_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_WgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Wgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_WgtUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_WgtUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_WgtLbsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_WgtLbs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_BakeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_BakeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_LocatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Located
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_ReleasedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Released
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_EngProperlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_EngProperly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_HideLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_HideLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_NarcLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_NarcLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_PerformanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Performance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_HgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Hgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_DepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Depth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_HasParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_HasParent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_SearchEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_SearchEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_IndicateEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_IndicateEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_DifficultyEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_DifficultyEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackDistFtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackDistFt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackScentItemUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackScentItemUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackScentItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackScentItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_DistractionExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_DistractionExpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackDistTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackDistType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_TrackDistCommonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_TrackDistCommon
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As trainingactsRow
            Get
                Return CType(Me.Rows(index),trainingactsRow)
            End Get
        End Property
        
        Public Event trainingactsRowChanging As trainingactsRowChangeEventHandler
        
        Public Event trainingactsRowChanged As trainingactsRowChangeEventHandler
        
        Public Event trainingactsRowDeleting As trainingactsRowChangeEventHandler
        
        Public Event trainingactsRowDeleted As trainingactsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtrainingactsRow(ByVal row As trainingactsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtrainingactsRow( _
                    ByVal TngAct_ID As String,  _
                    ByVal parenttrainingRowBytrainingtrainingacts As trainingRow,  _
                    ByVal TngAct_Type As String,  _
                    ByVal TngAct_Amount As Integer,  _
                    ByVal TngAct_Unit As String,  _
                    ByVal TngAct_Date As Date,  _
                    ByVal TngAct_Wgt As Decimal,  _
                    ByVal TngAct_WgtUnit As String,  _
                    ByVal TngAct_WgtLbs As Decimal,  _
                    ByVal TngAct_BakeTime As String,  _
                    ByVal TngAct_Located As Boolean,  _
                    ByVal TngAct_Released As Boolean,  _
                    ByVal TngAct_EngProperly As String,  _
                    ByVal TngAct_HideLoc As String,  _
                    ByVal TngAct_NarcLoc As String,  _
                    ByVal TngAct_Performance As String,  _
                    ByVal TngAct_Hgt As String,  _
                    ByVal TngAct_Depth As String,  _
                    ByVal TngAct_Note As String,  _
                    ByVal TngAct_HasParent As Boolean,  _
                    ByVal TngAct_IsNew As Boolean,  _
                    ByVal TngAct_Stamp As Date,  _
                    ByVal TngAct_SearchEval As Integer,  _
                    ByVal TngAct_IndicateEval As Integer,  _
                    ByVal TngAct_DifficultyEval As Integer,  _
                    ByVal TngAct_TrackDistFt As Decimal,  _
                    ByVal TngAct_TrackScentItemUsed As Boolean,  _
                    ByVal TngAct_TrackScentItem As String,  _
                    ByVal TngAct_DistractionExpl As String,  _
                    ByVal TngAct_TrackDistType As String,  _
                    ByVal TngAct_TrackDistCommon As String) As trainingactsRow
            Dim rowtrainingactsRow As trainingactsRow = CType(Me.NewRow,trainingactsRow)
            Dim columnValuesArray() As Object = New Object() {TngAct_ID, Nothing, TngAct_Type, TngAct_Amount, TngAct_Unit, TngAct_Date, TngAct_Wgt, TngAct_WgtUnit, TngAct_WgtLbs, TngAct_BakeTime, TngAct_Located, TngAct_Released, TngAct_EngProperly, TngAct_HideLoc, TngAct_NarcLoc, TngAct_Performance, TngAct_Hgt, TngAct_Depth, TngAct_Note, TngAct_HasParent, TngAct_IsNew, TngAct_Stamp, TngAct_SearchEval, TngAct_IndicateEval, TngAct_DifficultyEval, TngAct_TrackDistFt, TngAct_TrackScentItemUsed, TngAct_TrackScentItem, TngAct_DistractionExpl, TngAct_TrackDistType, TngAct_TrackDistCommon}
            If (Not (parenttrainingRowBytrainingtrainingacts) Is Nothing) Then
                columnValuesArray(1) = parenttrainingRowBytrainingtrainingacts(0)
            End If
            rowtrainingactsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtrainingactsRow)
            Return rowtrainingactsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTngAct_ID(ByVal TngAct_ID As String) As trainingactsRow
            Return CType(Me.Rows.Find(New Object() {TngAct_ID}),trainingactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As trainingactsDataTable = CType(MyBase.Clone,trainingactsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New trainingactsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTngAct_ID = MyBase.Columns("TngAct_ID")
            Me.columnTNG_ID = MyBase.Columns("TNG_ID")
            Me.columnTngAct_Type = MyBase.Columns("TngAct_Type")
            Me.columnTngAct_Amount = MyBase.Columns("TngAct_Amount")
            Me.columnTngAct_Unit = MyBase.Columns("TngAct_Unit")
            Me.columnTngAct_Date = MyBase.Columns("TngAct_Date")
            Me.columnTngAct_Wgt = MyBase.Columns("TngAct_Wgt")
            Me.columnTngAct_WgtUnit = MyBase.Columns("TngAct_WgtUnit")
            Me.columnTngAct_WgtLbs = MyBase.Columns("TngAct_WgtLbs")
            Me.columnTngAct_BakeTime = MyBase.Columns("TngAct_BakeTime")
            Me.columnTngAct_Located = MyBase.Columns("TngAct_Located")
            Me.columnTngAct_Released = MyBase.Columns("TngAct_Released")
            Me.columnTngAct_EngProperly = MyBase.Columns("TngAct_EngProperly")
            Me.columnTngAct_HideLoc = MyBase.Columns("TngAct_HideLoc")
            Me.columnTngAct_NarcLoc = MyBase.Columns("TngAct_NarcLoc")
            Me.columnTngAct_Performance = MyBase.Columns("TngAct_Performance")
            Me.columnTngAct_Hgt = MyBase.Columns("TngAct_Hgt")
            Me.columnTngAct_Depth = MyBase.Columns("TngAct_Depth")
            Me.columnTngAct_Note = MyBase.Columns("TngAct_Note")
            Me.columnTngAct_HasParent = MyBase.Columns("TngAct_HasParent")
            Me.columnTngAct_IsNew = MyBase.Columns("TngAct_IsNew")
            Me.columnTngAct_Stamp = MyBase.Columns("TngAct_Stamp")
            Me.columnTngAct_SearchEval = MyBase.Columns("TngAct_SearchEval")
            Me.columnTngAct_IndicateEval = MyBase.Columns("TngAct_IndicateEval")
            Me.columnTngAct_DifficultyEval = MyBase.Columns("TngAct_DifficultyEval")
            Me.columnTngAct_TrackDistFt = MyBase.Columns("TngAct_TrackDistFt")
            Me.columnTngAct_TrackScentItemUsed = MyBase.Columns("TngAct_TrackScentItemUsed")
            Me.columnTngAct_TrackScentItem = MyBase.Columns("TngAct_TrackScentItem")
            Me.columnTngAct_DistractionExpl = MyBase.Columns("TngAct_DistractionExpl")
            Me.columnTngAct_TrackDistType = MyBase.Columns("TngAct_TrackDistType")
            Me.columnTngAct_TrackDistCommon = MyBase.Columns("TngAct_TrackDistCommon")
        End Sub
        
    End Class
    
End Class
