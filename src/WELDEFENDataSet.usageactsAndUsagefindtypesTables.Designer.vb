Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class usageactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As usageactsDataTable = CType(MyBase.Clone, usageactsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New usageactsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnUseAct_ID = MyBase.Columns("UseAct_ID")
            Me.columnUSE_ID = MyBase.Columns("USE_ID")
            Me.columnUseAct_Type = MyBase.Columns("UseAct_Type")
            Me.columnUseAct_Notes = MyBase.Columns("UseAct_Notes")
            Me.columnUseAct_Date = MyBase.Columns("UseAct_Date")
            Me.columnUseAct_Count = MyBase.Columns("UseAct_Count")
            Me.columnUseAct_Wgt = MyBase.Columns("UseAct_Wgt")
            Me.columnUseAct_WgtUnit = MyBase.Columns("UseAct_WgtUnit")
            Me.columnUseAct_WgtLbs = MyBase.Columns("UseAct_WgtLbs")
            Me.columnUseAct_Value = MyBase.Columns("UseAct_Value")
            Me.columnUseAct_JailLoc = MyBase.Columns("UseAct_JailLoc")
            Me.columnUseAct_LocType = MyBase.Columns("UseAct_LocType")
            Me.columnUseAct_FindType = MyBase.Columns("UseAct_FindType")
            Me.columnUseAct_PropertyNum = MyBase.Columns("UseAct_PropertyNum")
            Me.columnUseAct_Amount = MyBase.Columns("UseAct_Amount")
            Me.columnUseAct_ProperRelease = MyBase.Columns("UseAct_ProperRelease")
            Me.columnUseAct_HasParent = MyBase.Columns("UseAct_HasParent")
            Me.columnUseAct_IsNew = MyBase.Columns("UseAct_IsNew")
            Me.columnUseAct_Stamp = MyBase.Columns("UseAct_Stamp")
            Me.columnUseAct_SearchEval = MyBase.Columns("UseAct_SearchEval")
            Me.columnUseAct_IndicateEval = MyBase.Columns("UseAct_IndicateEval")
            Me.columnUseAct_DifficultyEval = MyBase.Columns("UseAct_DifficultyEval")
            Me.columnUseAct_TrackDistFt = MyBase.Columns("UseAct_TrackDistFt")
            Me.columnUseAct_TrackScentItemUsed = MyBase.Columns("UseAct_TrackScentItemUsed")
            Me.columnUseAct_TrackScentItem = MyBase.Columns("UseAct_TrackScentItem")
            Me.columnUseAct_TrackDistType = MyBase.Columns("UseAct_TrackDistType")
            Me.columnUseAct_TrackDistCommon = MyBase.Columns("UseAct_TrackDistCommon")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnUseAct_ID = New Global.System.Data.DataColumn("UseAct_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_ID)
            Me.columnUSE_ID = New Global.System.Data.DataColumn("USE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ID)
            Me.columnUseAct_Type = New Global.System.Data.DataColumn("UseAct_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Type)
            Me.columnUseAct_Notes = New Global.System.Data.DataColumn("UseAct_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Notes)
            Me.columnUseAct_Date = New Global.System.Data.DataColumn("UseAct_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Date)
            Me.columnUseAct_Count = New Global.System.Data.DataColumn("UseAct_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Count)
            Me.columnUseAct_Wgt = New Global.System.Data.DataColumn("UseAct_Wgt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Wgt)
            Me.columnUseAct_WgtUnit = New Global.System.Data.DataColumn("UseAct_WgtUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_WgtUnit)
            Me.columnUseAct_WgtLbs = New Global.System.Data.DataColumn("UseAct_WgtLbs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_WgtLbs)
            Me.columnUseAct_Value = New Global.System.Data.DataColumn("UseAct_Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Value)
            Me.columnUseAct_JailLoc = New Global.System.Data.DataColumn("UseAct_JailLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_JailLoc)
            Me.columnUseAct_LocType = New Global.System.Data.DataColumn("UseAct_LocType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_LocType)
            Me.columnUseAct_FindType = New Global.System.Data.DataColumn("UseAct_FindType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_FindType)
            Me.columnUseAct_PropertyNum = New Global.System.Data.DataColumn("UseAct_PropertyNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_PropertyNum)
            Me.columnUseAct_Amount = New Global.System.Data.DataColumn("UseAct_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Amount)
            Me.columnUseAct_ProperRelease = New Global.System.Data.DataColumn("UseAct_ProperRelease", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_ProperRelease)
            Me.columnUseAct_HasParent = New Global.System.Data.DataColumn("UseAct_HasParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_HasParent)
            Me.columnUseAct_IsNew = New Global.System.Data.DataColumn("UseAct_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_IsNew)
            Me.columnUseAct_Stamp = New Global.System.Data.DataColumn("UseAct_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Stamp)
            Me.columnUseAct_SearchEval = New Global.System.Data.DataColumn("UseAct_SearchEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_SearchEval)
            Me.columnUseAct_IndicateEval = New Global.System.Data.DataColumn("UseAct_IndicateEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_IndicateEval)
            Me.columnUseAct_DifficultyEval = New Global.System.Data.DataColumn("UseAct_DifficultyEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_DifficultyEval)
            Me.columnUseAct_TrackDistFt = New Global.System.Data.DataColumn("UseAct_TrackDistFt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackDistFt)
            Me.columnUseAct_TrackScentItemUsed = New Global.System.Data.DataColumn("UseAct_TrackScentItemUsed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackScentItemUsed)
            Me.columnUseAct_TrackScentItem = New Global.System.Data.DataColumn("UseAct_TrackScentItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackScentItem)
            Me.columnUseAct_TrackDistType = New Global.System.Data.DataColumn("UseAct_TrackDistType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackDistType)
            Me.columnUseAct_TrackDistCommon = New Global.System.Data.DataColumn("UseAct_TrackDistCommon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackDistCommon)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUseAct_ID}, true))
            Me.columnUseAct_ID.AllowDBNull = false
            Me.columnUseAct_ID.Unique = true
            Me.columnUseAct_ID.MaxLength = 50
            Me.columnUSE_ID.MaxLength = 50
            Me.columnUseAct_Type.MaxLength = 50
            Me.columnUseAct_Notes.MaxLength = 150
            Me.columnUseAct_WgtUnit.MaxLength = 20
            Me.columnUseAct_JailLoc.MaxLength = 50
            Me.columnUseAct_LocType.MaxLength = 30
            Me.columnUseAct_FindType.MaxLength = 30
            Me.columnUseAct_PropertyNum.MaxLength = 50
            Me.columnUseAct_TrackScentItem.MaxLength = 50
            Me.columnUseAct_TrackDistType.MaxLength = 25
            Me.columnUseAct_TrackDistCommon.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewusageactsRow() As usageactsRow
            Return CType(Me.NewRow,usageactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usageactsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usageactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent usageactsRowChanged(Me, New usageactsRowChangeEvent(CType(e.Row,usageactsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent usageactsRowChanging(Me, New usageactsRowChangeEvent(CType(e.Row,usageactsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent usageactsRowDeleted(Me, New usageactsRowChangeEvent(CType(e.Row,usageactsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent usageactsRowDeleting(Me, New usageactsRowChangeEvent(CType(e.Row,usageactsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveusageactsRow(ByVal row As usageactsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "usageactsDataTable"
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
        
        Private Sub usageactsDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.UseAct_TrackDistFtColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class usagefindtypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnfindtype As Global.System.Data.DataColumn
        
        Private columnUseFindType_IsNew As Global.System.Data.DataColumn
        
        Private columnUseFindType_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "usagefindtypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property findtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfindtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseFindType_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseFindType_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseFindType_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseFindType_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As usagefindtypesRow
            Get
                Return CType(Me.Rows(index),usagefindtypesRow)
            End Get
        End Property
        
        Public Event usagefindtypesRowChanging As usagefindtypesRowChangeEventHandler
        
        Public Event usagefindtypesRowChanged As usagefindtypesRowChangeEventHandler
        
        Public Event usagefindtypesRowDeleting As usagefindtypesRowChangeEventHandler
        
        Public Event usagefindtypesRowDeleted As usagefindtypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddusagefindtypesRow(ByVal row As usagefindtypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddusagefindtypesRow(ByVal findtype As String, ByVal UseFindType_IsNew As Boolean, ByVal UseFindType_Stamp As Date) As usagefindtypesRow
            Dim rowusagefindtypesRow As usagefindtypesRow = CType(Me.NewRow,usagefindtypesRow)
            Dim columnValuesArray() As Object = New Object() {findtype, UseFindType_IsNew, UseFindType_Stamp}
            rowusagefindtypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowusagefindtypesRow)
            Return rowusagefindtypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByfindtype(ByVal findtype As String) As usagefindtypesRow
            Return CType(Me.Rows.Find(New Object() {findtype}),usagefindtypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As usagefindtypesDataTable = CType(MyBase.Clone, usagefindtypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New usagefindtypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnfindtype = MyBase.Columns("findtype")
            Me.columnUseFindType_IsNew = MyBase.Columns("UseFindType_IsNew")
            Me.columnUseFindType_Stamp = MyBase.Columns("UseFindType_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnfindtype = New Global.System.Data.DataColumn("findtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfindtype)
            Me.columnUseFindType_IsNew = New Global.System.Data.DataColumn("UseFindType_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseFindType_IsNew)
            Me.columnUseFindType_Stamp = New Global.System.Data.DataColumn("UseFindType_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseFindType_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfindtype}, true))
            Me.columnfindtype.AllowDBNull = false
            Me.columnfindtype.Unique = true
            Me.columnfindtype.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewusagefindtypesRow() As usagefindtypesRow
            Return CType(Me.NewRow,usagefindtypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usagefindtypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usagefindtypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent usagefindtypesRowChanged(Me, New usagefindtypesRowChangeEvent(CType(e.Row,usagefindtypesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent usagefindtypesRowChanging(Me, New usagefindtypesRowChangeEvent(CType(e.Row,usagefindtypesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent usagefindtypesRowDeleted(Me, New usagefindtypesRowChangeEvent(CType(e.Row,usagefindtypesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent usagefindtypesRowDeleting(Me, New usagefindtypesRowChangeEvent(CType(e.Row,usagefindtypesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveusagefindtypesRow(ByVal row As usagefindtypesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
