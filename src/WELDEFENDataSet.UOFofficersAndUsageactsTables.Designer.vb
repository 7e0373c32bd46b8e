Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UOFofficersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property UOFoff_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOFoff_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOFoff_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOFoff_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOFoff_HasParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOFoff_HasParent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOFoff_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOFoff_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOFoff_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOFoff_Stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UOFofficersRow
            Get
                Return CType(Me.Rows(index),UOFofficersRow)
            End Get
        End Property
        
        Public Event UOFofficersRowChanging As UOFofficersRowChangeEventHandler
        
        Public Event UOFofficersRowChanged As UOFofficersRowChangeEventHandler
        
        Public Event UOFofficersRowDeleting As UOFofficersRowChangeEventHandler
        
        Public Event UOFofficersRowDeleted As UOFofficersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUOFofficersRow(ByVal row As UOFofficersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUOFofficersRow( _
                    ByVal UOFoff_ID As String,  _
                    ByVal UOFoff_Name As String,  _
                    ByVal parentUOFRowByUOFUOFofficers As UOFRow,  _
                    ByVal UOFoff_HasParent As Boolean,  _
                    ByVal UOFoff_IsNew As Boolean,  _
                    ByVal UOFoff_Stamp As Date) As UOFofficersRow
            Dim rowUOFofficersRow As UOFofficersRow = CType(Me.NewRow,UOFofficersRow)
            Dim columnValuesArray() As Object = New Object() {UOFoff_ID, UOFoff_Name, Nothing, UOFoff_HasParent, UOFoff_IsNew, UOFoff_Stamp}
            If (Not (parentUOFRowByUOFUOFofficers) Is Nothing) Then
                columnValuesArray(2) = parentUOFRowByUOFUOFofficers(0)
            End If
            rowUOFofficersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUOFofficersRow)
            Return rowUOFofficersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUOFoff_ID(ByVal UOFoff_ID As String) As UOFofficersRow
            Return CType(Me.Rows.Find(New Object() {UOFoff_ID}),UOFofficersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UOFofficersDataTable = CType(MyBase.Clone,UOFofficersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UOFofficersDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUOFoff_ID = MyBase.Columns("UOFoff_ID")
            Me.columnUOFoff_Name = MyBase.Columns("UOFoff_Name")
            Me.columnUOF_ID = MyBase.Columns("UOF_ID")
            Me.columnUOFoff_HasParent = MyBase.Columns("UOFoff_HasParent")
            Me.columnUOFoff_IsNew = MyBase.Columns("UOFoff_IsNew")
            Me.columnUOFoff_Stamp = MyBase.Columns("UOFoff_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUOFoff_ID = New Global.System.Data.DataColumn("UOFoff_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOFoff_ID)
            Me.columnUOFoff_Name = New Global.System.Data.DataColumn("UOFoff_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOFoff_Name)
            Me.columnUOF_ID = New Global.System.Data.DataColumn("UOF_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ID)
            Me.columnUOFoff_HasParent = New Global.System.Data.DataColumn("UOFoff_HasParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOFoff_HasParent)
            Me.columnUOFoff_IsNew = New Global.System.Data.DataColumn("UOFoff_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOFoff_IsNew)
            Me.columnUOFoff_Stamp = New Global.System.Data.DataColumn("UOFoff_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOFoff_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUOFoff_ID}, true))
            Me.columnUOFoff_ID.AllowDBNull = false
            Me.columnUOFoff_ID.Unique = true
            Me.columnUOFoff_ID.MaxLength = 50
            Me.columnUOFoff_Name.MaxLength = 50
            Me.columnUOF_ID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUOFofficersRow() As UOFofficersRow
            Return CType(Me.NewRow,UOFofficersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UOFofficersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UOFofficersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UOFofficersRowChangedEvent) Is Nothing) Then
                RaiseEvent UOFofficersRowChanged(Me, New UOFofficersRowChangeEvent(CType(e.Row,UOFofficersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UOFofficersRowChangingEvent) Is Nothing) Then
                RaiseEvent UOFofficersRowChanging(Me, New UOFofficersRowChangeEvent(CType(e.Row,UOFofficersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UOFofficersRowDeletedEvent) Is Nothing) Then
                RaiseEvent UOFofficersRowDeleted(Me, New UOFofficersRowChangeEvent(CType(e.Row,UOFofficersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UOFofficersRowDeletingEvent) Is Nothing) Then
                RaiseEvent UOFofficersRowDeleting(Me, New UOFofficersRowChangeEvent(CType(e.Row,UOFofficersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUOFofficersRow(ByVal row As UOFofficersRow)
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
            attribute2.FixedValue = "UOFofficersDataTable"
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
    Partial Public Class usageactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUseAct_ID As Global.System.Data.DataColumn
        
        Private columnUSE_ID As Global.System.Data.DataColumn
        
        Private columnUseAct_Type As Global.System.Data.DataColumn
        
        Private columnUseAct_Notes As Global.System.Data.DataColumn
        
        Private columnUseAct_Date As Global.System.Data.DataColumn
        
        Private columnUseAct_Count As Global.System.Data.DataColumn
        
        Private columnUseAct_Wgt As Global.System.Data.DataColumn
        
        Private columnUseAct_WgtUnit As Global.System.Data.DataColumn
        
        Private columnUseAct_WgtLbs As Global.System.Data.DataColumn
        
        Private columnUseAct_Value As Global.System.Data.DataColumn
        
        Private columnUseAct_JailLoc As Global.System.Data.DataColumn
        
        Private columnUseAct_LocType As Global.System.Data.DataColumn
        
        Private columnUseAct_FindType As Global.System.Data.DataColumn
        
        Private columnUseAct_PropertyNum As Global.System.Data.DataColumn
        
        Private columnUseAct_Amount As Global.System.Data.DataColumn
        
        Private columnUseAct_ProperRelease As Global.System.Data.DataColumn
        
        Private columnUseAct_HasParent As Global.System.Data.DataColumn
        
        Private columnUseAct_IsNew As Global.System.Data.DataColumn
        
        Private columnUseAct_Stamp As Global.System.Data.DataColumn
        
        Private columnUseAct_SearchEval As Global.System.Data.DataColumn
        
        Private columnUseAct_IndicateEval As Global.System.Data.DataColumn
        
        Private columnUseAct_DifficultyEval As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackDistFt As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackScentItemUsed As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackScentItem As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackDistType As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackDistCommon As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "usageacts"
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
        Public ReadOnly Property UseAct_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_WgtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Wgt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_WgtUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_WgtUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_WgtLbsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_WgtLbs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_JailLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_JailLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_LocTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_LocType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_FindTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_FindType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_PropertyNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_PropertyNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_ProperReleaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_ProperRelease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_HasParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_HasParent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_SearchEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_SearchEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_IndicateEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_IndicateEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_DifficultyEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_DifficultyEval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackDistFtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackDistFt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackScentItemUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackScentItemUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackScentItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackScentItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackDistTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackDistType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_TrackDistCommonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_TrackDistCommon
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As usageactsRow
            Get
                Return CType(Me.Rows(index),usageactsRow)
            End Get
        End Property
        
        Public Event usageactsRowChanging As usageactsRowChangeEventHandler
        
        Public Event usageactsRowChanged As usageactsRowChangeEventHandler
        
        Public Event usageactsRowDeleting As usageactsRowChangeEventHandler
        
        Public Event usageactsRowDeleted As usageactsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddusageactsRow(ByVal row As usageactsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddusageactsRow( _
                    ByVal UseAct_ID As String,  _
                    ByVal parentUSEMainRowByusageusageacts As USEMainRow,  _
                    ByVal UseAct_Type As String,  _
                    ByVal UseAct_Notes As String,  _
                    ByVal UseAct_Date As Date,  _
                    ByVal UseAct_Count As Integer,  _
                    ByVal UseAct_Wgt As Decimal,  _
                    ByVal UseAct_WgtUnit As String,  _
                    ByVal UseAct_WgtLbs As Decimal,  _
                    ByVal UseAct_Value As Decimal,  _
                    ByVal UseAct_JailLoc As String,  _
                    ByVal UseAct_LocType As String,  _
                    ByVal UseAct_FindType As String,  _
                    ByVal UseAct_PropertyNum As String,  _
                    ByVal UseAct_Amount As Integer,  _
                    ByVal UseAct_ProperRelease As Boolean,  _
                    ByVal UseAct_HasParent As Boolean,  _
                    ByVal UseAct_IsNew As Boolean,  _
                    ByVal UseAct_Stamp As Date,  _
                    ByVal UseAct_SearchEval As Integer,  _
                    ByVal UseAct_IndicateEval As Integer,  _
                    ByVal UseAct_DifficultyEval As Integer,  _
                    ByVal UseAct_TrackDistFt As Decimal,  _
                    ByVal UseAct_TrackScentItemUsed As Boolean,  _
                    ByVal UseAct_TrackScentItem As String,  _
                    ByVal UseAct_TrackDistType As String,  _
                    ByVal UseAct_TrackDistCommon As String) As usageactsRow
            Dim rowusageactsRow As usageactsRow = CType(Me.NewRow,usageactsRow)
            Dim columnValuesArray() As Object = New Object() {UseAct_ID, Nothing, UseAct_Type, UseAct_Notes, UseAct_Date, UseAct_Count, UseAct_Wgt, UseAct_WgtUnit, UseAct_WgtLbs, UseAct_Value, UseAct_JailLoc, UseAct_LocType, UseAct_FindType, UseAct_PropertyNum, UseAct_Amount, UseAct_ProperRelease, UseAct_HasParent, UseAct_IsNew, UseAct_Stamp, UseAct_SearchEval, UseAct_IndicateEval, UseAct_DifficultyEval, UseAct_TrackDistFt, UseAct_TrackScentItemUsed, UseAct_TrackScentItem, UseAct_TrackDistType, UseAct_TrackDistCommon}
            If (Not (parentUSEMainRowByusageusageacts) Is Nothing) Then
                columnValuesArray(1) = parentUSEMainRowByusageusageacts(0)
            End If
            rowusageactsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowusageactsRow)
            Return rowusageactsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUseAct_ID(ByVal UseAct_ID As String) As usageactsRow
            Return CType(Me.Rows.Find(New Object() {UseAct_ID}),usageactsRow)
        End Function
        
    End Class
    
End Class
