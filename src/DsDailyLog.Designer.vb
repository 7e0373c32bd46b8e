'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("DsDailyLog"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class DsDailyLog
    Inherits Global.System.Data.DataSet

    Private tableCite As CiteDataTable

    Private tableLog As LogDataTable

    Private tableLogType As LogTypeDataTable

    Private _relation_9529804F_6FE9_41AD_A664_438D20F53D3C_ As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Cite")) Is Nothing) Then
                MyBase.Tables.Add(New CiteDataTable(ds.Tables("Cite")))
            End If
            If (Not (ds.Tables("Log")) Is Nothing) Then
                MyBase.Tables.Add(New LogDataTable(ds.Tables("Log")))
            End If
            If (Not (ds.Tables("LogType")) Is Nothing) Then
                MyBase.Tables.Add(New LogTypeDataTable(ds.Tables("LogType")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Cite() As CiteDataTable
        Get
            Return Me.tableCite
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Log() As LogDataTable
        Get
            Return Me.tableLog
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LogType() As LogTypeDataTable
        Get
            Return Me.tableLogType
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsDailyLog = CType(MyBase.Clone, DsDailyLog)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Cite")) Is Nothing) Then
                MyBase.Tables.Add(New CiteDataTable(ds.Tables("Cite")))
            End If
            If (Not (ds.Tables("Log")) Is Nothing) Then
                MyBase.Tables.Add(New LogDataTable(ds.Tables("Log")))
            End If
            If (Not (ds.Tables("LogType")) Is Nothing) Then
                MyBase.Tables.Add(New LogTypeDataTable(ds.Tables("LogType")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCite = CType(MyBase.Tables("Cite"), CiteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCite) Is Nothing) Then
                Me.tableCite.InitVars()
            End If
        End If
        Me.tableLog = CType(MyBase.Tables("Log"), LogDataTable)
        If (initTable = True) Then
            If (Not (Me.tableLog) Is Nothing) Then
                Me.tableLog.InitVars()
            End If
        End If
        Me.tableLogType = CType(MyBase.Tables("LogType"), LogTypeDataTable)
        If (initTable = True) Then
            If (Not (Me.tableLogType) Is Nothing) Then
                Me.tableLogType.InitVars()
            End If
        End If
        Me._relation_9529804F_6FE9_41AD_A664_438D20F53D3C_ = Me.Relations("{9529804F-6FE9-41AD-A664-438D20F53D3C}")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DsDailyLog"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDailyLog.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCite = New CiteDataTable()
        MyBase.Tables.Add(Me.tableCite)
        Me.tableLog = New LogDataTable()
        MyBase.Tables.Add(Me.tableLog)
        Me.tableLogType = New LogTypeDataTable()
        MyBase.Tables.Add(Me.tableLogType)
        Me._relation_9529804F_6FE9_41AD_A664_438D20F53D3C_ = New Global.System.Data.DataRelation("{9529804F-6FE9-41AD-A664-438D20F53D3C}", New Global.System.Data.DataColumn() {Me.tableLog.Log_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCite.Log_IDColumn}, False)
        Me.Relations.Add(Me._relation_9529804F_6FE9_41AD_A664_438D20F53D3C_)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCite() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeLog() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeLogType() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsDailyLog = New DsDailyLog()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub CiteRowChangeEventHandler(ByVal sender As Object, ByVal e As CiteRowChangeEvent)

    Public Delegate Sub LogRowChangeEventHandler(ByVal sender As Object, ByVal e As LogRowChangeEvent)

    Public Delegate Sub LogTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As LogTypeRowChangeEvent)

    '<summary>
    'Represents the strongly named DataTable class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class CiteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnCite_ID As Global.System.Data.DataColumn

        Private columnLog_ID As Global.System.Data.DataColumn

        Private columnCite_Number As Global.System.Data.DataColumn

        Private columnCite_Charge As Global.System.Data.DataColumn

        Private columnCite_Type As Global.System.Data.DataColumn

        Private columnCite_Name As Global.System.Data.DataColumn

        Private columnCite_IdentNum As Global.System.Data.DataColumn

        Private columnCite_Date As Global.System.Data.DataColumn

        Private columnCite_Stamp As Global.System.Data.DataColumn

        Private columnCite_IsNew As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Cite"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Number
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Charge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_IdentNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_IdentNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Stamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cite_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_IsNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CiteRow
            Get
                Return CType(Me.Rows(index), CiteRow)
            End Get
        End Property

        Public Event CiteRowChanging As CiteRowChangeEventHandler

        Public Event CiteRowChanged As CiteRowChangeEventHandler

        Public Event CiteRowDeleting As CiteRowChangeEventHandler

        Public Event CiteRowDeleted As CiteRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddCiteRow(ByVal row As CiteRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddCiteRow(ByVal Cite_ID As String, ByVal _parentLogRowBy_9529804F_6FE9_41AD_A664_438D20F53D3C_ As LogRow, ByVal Cite_Number As String, ByVal Cite_Charge As String, ByVal Cite_Type As String, ByVal Cite_Name As String, ByVal Cite_IdentNum As String, ByVal Cite_Date As Date, ByVal Cite_Stamp As Date, ByVal Cite_IsNew As Boolean) As CiteRow
            Dim rowCiteRow As CiteRow = CType(Me.NewRow, CiteRow)

            Dim columnValuesArray(9) As Object
            columnValuesArray(0) = Cite_ID
            columnValuesArray(1) = Nothing
            columnValuesArray(2) = Cite_Number
            columnValuesArray(3) = Cite_Charge
            columnValuesArray(4) = Cite_Type
            columnValuesArray(5) = Cite_Name
            columnValuesArray(6) = Cite_IdentNum
            columnValuesArray(7) = Cite_Date
            columnValuesArray(8) = Cite_Stamp
            columnValuesArray(9) = Cite_IsNew
            If (Not (_parentLogRowBy_9529804F_6FE9_41AD_A664_438D20F53D3C_) Is Nothing) Then
                columnValuesArray(1) = _parentLogRowBy_9529804F_6FE9_41AD_A664_438D20F53D3C_(0)
            End If
            rowCiteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCiteRow)
            Return rowCiteRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByCite_ID(ByVal Cite_ID As String) As CiteRow
            Return CType(Me.Rows.Find(New Object() {Cite_ID}), CiteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CiteDataTable = CType(MyBase.Clone, CiteDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CiteDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCite_ID = MyBase.Columns("Cite_ID")
            Me.columnLog_ID = MyBase.Columns("Log_ID")
            Me.columnCite_Number = MyBase.Columns("Cite_Number")
            Me.columnCite_Charge = MyBase.Columns("Cite_Charge")
            Me.columnCite_Type = MyBase.Columns("Cite_Type")
            Me.columnCite_Name = MyBase.Columns("Cite_Name")
            Me.columnCite_IdentNum = MyBase.Columns("Cite_IdentNum")
            Me.columnCite_Date = MyBase.Columns("Cite_Date")
            Me.columnCite_Stamp = MyBase.Columns("Cite_Stamp")
            Me.columnCite_IsNew = MyBase.Columns("Cite_IsNew")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCite_ID = New Global.System.Data.DataColumn("Cite_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_ID)
            Me.columnLog_ID = New Global.System.Data.DataColumn("Log_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_ID)
            Me.columnCite_Number = New Global.System.Data.DataColumn("Cite_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Number)
            Me.columnCite_Charge = New Global.System.Data.DataColumn("Cite_Charge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Charge)
            Me.columnCite_Type = New Global.System.Data.DataColumn("Cite_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Type)
            Me.columnCite_Name = New Global.System.Data.DataColumn("Cite_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Name)
            Me.columnCite_IdentNum = New Global.System.Data.DataColumn("Cite_IdentNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_IdentNum)
            Me.columnCite_Date = New Global.System.Data.DataColumn("Cite_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Date)
            Me.columnCite_Stamp = New Global.System.Data.DataColumn("Cite_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Stamp)
            Me.columnCite_IsNew = New Global.System.Data.DataColumn("Cite_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_IsNew)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCite_ID}, True))
            Me.columnCite_ID.AllowDBNull = False
            Me.columnCite_ID.Unique = True
            Me.columnCite_ID.MaxLength = 50
            Me.columnLog_ID.MaxLength = 50
            Me.columnCite_Number.MaxLength = 20
            Me.columnCite_Charge.MaxLength = 50
            Me.columnCite_Type.MaxLength = 20
            Me.columnCite_Name.MaxLength = 50
            Me.columnCite_IdentNum.MaxLength = 25
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewCiteRow() As CiteRow
            Return CType(Me.NewRow, CiteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CiteRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CiteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CiteRowChangedEvent) Is Nothing) Then
                RaiseEvent CiteRowChanged(Me, New CiteRowChangeEvent(CType(e.Row, CiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CiteRowChangingEvent) Is Nothing) Then
                RaiseEvent CiteRowChanging(Me, New CiteRowChangeEvent(CType(e.Row, CiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CiteRowDeletedEvent) Is Nothing) Then
                RaiseEvent CiteRowDeleted(Me, New CiteRowChangeEvent(CType(e.Row, CiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CiteRowDeletingEvent) Is Nothing) Then
                RaiseEvent CiteRowDeleting(Me, New CiteRowChangeEvent(CType(e.Row, CiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveCiteRow(ByVal row As CiteRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDailyLog = New DsDailyLog()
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
            attribute2.FixedValue = "CiteDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '<summary>
    'Represents the strongly named DataTable class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class LogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnLog_ID As Global.System.Data.DataColumn

        Private columnLog_Start As Global.System.Data.DataColumn

        Private columnLog_End As Global.System.Data.DataColumn

        Private columnLog_User As Global.System.Data.DataColumn

        Private columnLog_EntryType As Global.System.Data.DataColumn

        Private columnLog_Entry As Global.System.Data.DataColumn

        Private columnLog_Stamp As Global.System.Data.DataColumn

        Private columnLog_Location As Global.System.Data.DataColumn

        Private columnLog_TngExists As Global.System.Data.DataColumn

        Private columnLog_UseExists As Global.System.Data.DataColumn

        Private columnLog_Reference As Global.System.Data.DataColumn

        Private columnLog_TngNum As Global.System.Data.DataColumn

        Private columnLog_UseNum As Global.System.Data.DataColumn

        Private columnLog_VetNum As Global.System.Data.DataColumn

        Private columnLog_IsNew As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Log"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Start
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_EndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_End
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_User
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_EntryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_EntryType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_EntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Entry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Stamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Location
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_TngExistsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_TngExists
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_UseExistsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_UseExists
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Reference
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_TngNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_TngNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_UseNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_UseNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_VetNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_VetNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Log_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_IsNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LogRow
            Get
                Return CType(Me.Rows(index), LogRow)
            End Get
        End Property

        Public Event LogRowChanging As LogRowChangeEventHandler

        Public Event LogRowChanged As LogRowChangeEventHandler

        Public Event LogRowDeleting As LogRowChangeEventHandler

        Public Event LogRowDeleted As LogRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddLogRow(ByVal row As LogRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddLogRow(ByVal Log_ID As String, ByVal Log_Start As Date, ByVal Log_End As Date, ByVal Log_User As String, ByVal Log_EntryType As String, ByVal Log_Entry As String, ByVal Log_Stamp As Date, ByVal Log_Location As String, ByVal Log_TngExists As Boolean, ByVal Log_UseExists As Boolean, ByVal Log_Reference As String, _
                        ByVal Log_TngNum As String, ByVal Log_UseNum As String, ByVal Log_VetNum As String, ByVal Log_IsNew As Boolean) As LogRow
            Dim rowLogRow As LogRow = CType(Me.NewRow, LogRow)

            Dim columnValuesArray(14) As Object
            columnValuesArray(0) = Log_ID
            columnValuesArray(1) = Log_Start
            columnValuesArray(2) = Log_End
            columnValuesArray(3) = Log_User
            columnValuesArray(4) = Log_EntryType
            columnValuesArray(5) = Log_Entry
            columnValuesArray(6) = Log_Stamp
            columnValuesArray(7) = Log_Location
            columnValuesArray(8) = Log_TngExists
            columnValuesArray(9) = Log_UseExists
            columnValuesArray(10) = Log_Reference
            columnValuesArray(11) = Log_TngNum
            columnValuesArray(12) = Log_UseNum
            columnValuesArray(13) = Log_VetNum
            columnValuesArray(14) = Log_IsNew
            rowLogRow.ItemArray = columnValuesArray

            Me.Rows.Add(rowLogRow)
            Return rowLogRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByLog_ID(ByVal Log_ID As String) As LogRow
            Return CType(Me.Rows.Find(New Object() {Log_ID}), LogRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LogDataTable = CType(MyBase.Clone, LogDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LogDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnLog_ID = MyBase.Columns("Log_ID")
            Me.columnLog_Start = MyBase.Columns("Log_Start")
            Me.columnLog_End = MyBase.Columns("Log_End")
            Me.columnLog_User = MyBase.Columns("Log_User")
            Me.columnLog_EntryType = MyBase.Columns("Log_EntryType")
            Me.columnLog_Entry = MyBase.Columns("Log_Entry")
            Me.columnLog_Stamp = MyBase.Columns("Log_Stamp")
            Me.columnLog_Location = MyBase.Columns("Log_Location")
            Me.columnLog_TngExists = MyBase.Columns("Log_TngExists")
            Me.columnLog_UseExists = MyBase.Columns("Log_UseExists")
            Me.columnLog_Reference = MyBase.Columns("Log_Reference")
            Me.columnLog_TngNum = MyBase.Columns("Log_TngNum")
            Me.columnLog_UseNum = MyBase.Columns("Log_UseNum")
            Me.columnLog_VetNum = MyBase.Columns("Log_VetNum")
            Me.columnLog_IsNew = MyBase.Columns("Log_IsNew")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnLog_ID = New Global.System.Data.DataColumn("Log_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_ID)
            Me.columnLog_Start = New Global.System.Data.DataColumn("Log_Start", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Start)
            Me.columnLog_End = New Global.System.Data.DataColumn("Log_End", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_End)
            Me.columnLog_User = New Global.System.Data.DataColumn("Log_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_User)
            Me.columnLog_EntryType = New Global.System.Data.DataColumn("Log_EntryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_EntryType)
            Me.columnLog_Entry = New Global.System.Data.DataColumn("Log_Entry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Entry)
            Me.columnLog_Stamp = New Global.System.Data.DataColumn("Log_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Stamp)
            Me.columnLog_Location = New Global.System.Data.DataColumn("Log_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Location)
            Me.columnLog_TngExists = New Global.System.Data.DataColumn("Log_TngExists", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_TngExists)
            Me.columnLog_UseExists = New Global.System.Data.DataColumn("Log_UseExists", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_UseExists)
            Me.columnLog_Reference = New Global.System.Data.DataColumn("Log_Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Reference)
            Me.columnLog_TngNum = New Global.System.Data.DataColumn("Log_TngNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_TngNum)
            Me.columnLog_UseNum = New Global.System.Data.DataColumn("Log_UseNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_UseNum)
            Me.columnLog_VetNum = New Global.System.Data.DataColumn("Log_VetNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_VetNum)
            Me.columnLog_IsNew = New Global.System.Data.DataColumn("Log_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_IsNew)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLog_ID}, True))
            Me.columnLog_ID.AllowDBNull = False
            Me.columnLog_ID.Unique = True
            Me.columnLog_ID.MaxLength = 50
            Me.columnLog_User.MaxLength = 35
            Me.columnLog_EntryType.MaxLength = 50
            Me.columnLog_Entry.MaxLength = 5000
            Me.columnLog_Location.MaxLength = 50
            Me.columnLog_Reference.MaxLength = 25
            Me.columnLog_TngNum.MaxLength = 50
            Me.columnLog_UseNum.MaxLength = 50
            Me.columnLog_VetNum.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewLogRow() As LogRow
            Return CType(Me.NewRow, LogRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LogRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LogRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LogRowChangedEvent) Is Nothing) Then
                RaiseEvent LogRowChanged(Me, New LogRowChangeEvent(CType(e.Row, LogRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LogRowChangingEvent) Is Nothing) Then
                RaiseEvent LogRowChanging(Me, New LogRowChangeEvent(CType(e.Row, LogRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LogRowDeletedEvent) Is Nothing) Then
                RaiseEvent LogRowDeleted(Me, New LogRowChangeEvent(CType(e.Row, LogRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LogRowDeletingEvent) Is Nothing) Then
                RaiseEvent LogRowDeleting(Me, New LogRowChangeEvent(CType(e.Row, LogRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveLogRow(ByVal row As LogRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDailyLog = New DsDailyLog()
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
            attribute2.FixedValue = "LogDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '<summary>
    'Represents the strongly named DataTable class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class LogTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnLogType_ID As Global.System.Data.DataColumn

        Private columnLogType_Type As Global.System.Data.DataColumn

        Private columnLogType_Stamp As Global.System.Data.DataColumn

        Private columnLogType_IsNew As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "LogType"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LogType_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogType_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LogType_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogType_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LogType_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogType_Stamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LogType_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogType_IsNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LogTypeRow
            Get
                Return CType(Me.Rows(index), LogTypeRow)
            End Get
        End Property

        Public Event LogTypeRowChanging As LogTypeRowChangeEventHandler

        Public Event LogTypeRowChanged As LogTypeRowChangeEventHandler

        Public Event LogTypeRowDeleting As LogTypeRowChangeEventHandler

        Public Event LogTypeRowDeleted As LogTypeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddLogTypeRow(ByVal row As LogTypeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddLogTypeRow(ByVal LogType_ID As String, ByVal LogType_Type As String, ByVal LogType_Stamp As Date, ByVal LogType_IsNew As Boolean) As LogTypeRow
            Dim rowLogTypeRow As LogTypeRow = CType(Me.NewRow, LogTypeRow)

            Dim columnValuesArray(3) As Object
            columnValuesArray(0) = LogType_ID
            columnValuesArray(1) = LogType_Type
            columnValuesArray(2) = LogType_Stamp
            columnValuesArray(3) = LogType_IsNew
            rowLogTypeRow.ItemArray = columnValuesArray

            Me.Rows.Add(rowLogTypeRow)
            Return rowLogTypeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByLogType_ID(ByVal LogType_ID As String) As LogTypeRow
            Return CType(Me.Rows.Find(New Object() {LogType_ID}), LogTypeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LogTypeDataTable = CType(MyBase.Clone, LogTypeDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LogTypeDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnLogType_ID = MyBase.Columns("LogType_ID")
            Me.columnLogType_Type = MyBase.Columns("LogType_Type")
            Me.columnLogType_Stamp = MyBase.Columns("LogType_Stamp")
            Me.columnLogType_IsNew = MyBase.Columns("LogType_IsNew")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnLogType_ID = New Global.System.Data.DataColumn("LogType_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogType_ID)
            Me.columnLogType_Type = New Global.System.Data.DataColumn("LogType_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogType_Type)
            Me.columnLogType_Stamp = New Global.System.Data.DataColumn("LogType_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogType_Stamp)
            Me.columnLogType_IsNew = New Global.System.Data.DataColumn("LogType_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogType_IsNew)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogType_ID}, True))
            Me.columnLogType_ID.AllowDBNull = False
            Me.columnLogType_ID.Unique = True
            Me.columnLogType_ID.MaxLength = 50
            Me.columnLogType_Type.MaxLength = 25
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewLogTypeRow() As LogTypeRow
            Return CType(Me.NewRow, LogTypeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LogTypeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LogTypeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LogTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent LogTypeRowChanged(Me, New LogTypeRowChangeEvent(CType(e.Row, LogTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LogTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent LogTypeRowChanging(Me, New LogTypeRowChangeEvent(CType(e.Row, LogTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LogTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent LogTypeRowDeleted(Me, New LogTypeRowChangeEvent(CType(e.Row, LogTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LogTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent LogTypeRowDeleting(Me, New LogTypeRowChangeEvent(CType(e.Row, LogTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveLogTypeRow(ByVal row As LogTypeRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDailyLog = New DsDailyLog()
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
            attribute2.FixedValue = "LogTypeDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CiteRow
        Inherits Global.System.Data.DataRow

        Private tableCite As CiteDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCite = CType(Me.Table, CiteDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_ID() As String
            Get
                Return CType(Me(Me.tableCite.Cite_IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableCite.Cite_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_ID() As String
            Get
                Try
                    Return CType(Me(Me.tableCite.Log_IDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_ID' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCite.Log_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_NumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Number' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCite.Cite_NumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_Charge() As String
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_ChargeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Charge' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCite.Cite_ChargeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_Type() As String
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_TypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Type' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCite.Cite_TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Name' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCite.Cite_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_IdentNum() As String
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_IdentNumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_IdentNum' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCite.Cite_IdentNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Date' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableCite.Cite_DateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_Stamp() As Date
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_StampColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_Stamp' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableCite.Cite_StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cite_IsNew() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableCite.Cite_IsNewColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cite_IsNew' in table 'Cite' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableCite.Cite_IsNewColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogRow() As LogRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{9529804F-6FE9-41AD-A664-438D20F53D3C}")), LogRow)
            End Get
            Set(ByVal value As LogRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("{9529804F-6FE9-41AD-A664-438D20F53D3C}"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_IDNull() As Boolean
            Return Me.IsNull(Me.tableCite.Log_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_IDNull()
            Me(Me.tableCite.Log_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_NumberNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_NumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_NumberNull()
            Me(Me.tableCite.Cite_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_ChargeNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_ChargeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_ChargeNull()
            Me(Me.tableCite.Cite_ChargeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_TypeNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_TypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_TypeNull()
            Me(Me.tableCite.Cite_TypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_NameNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_NameNull()
            Me(Me.tableCite.Cite_NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_IdentNumNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_IdentNumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_IdentNumNull()
            Me(Me.tableCite.Cite_IdentNumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_DateNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_DateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_DateNull()
            Me(Me.tableCite.Cite_DateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_StampNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_StampColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_StampNull()
            Me(Me.tableCite.Cite_StampColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCite_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableCite.Cite_IsNewColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCite_IsNewNull()
            Me(Me.tableCite.Cite_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LogRow
        Inherits Global.System.Data.DataRow

        Private tableLog As LogDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLog = CType(Me.Table, LogDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_ID() As String
            Get
                Return CType(Me(Me.tableLog.Log_IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_Start() As Date
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_StartColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Start' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableLog.Log_StartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_End() As Date
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_EndColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_End' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableLog.Log_EndColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_User() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_UserColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_User' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_UserColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_EntryType() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_EntryTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_EntryType' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_EntryTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_Entry() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_EntryColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Entry' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_EntryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_Stamp() As Date
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_StampColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Stamp' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableLog.Log_StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_Location() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_LocationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Location' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_LocationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_TngExists() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_TngExistsColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_TngExists' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableLog.Log_TngExistsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_UseExists() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_UseExistsColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_UseExists' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableLog.Log_UseExistsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_Reference() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_ReferenceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_Reference' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_ReferenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_TngNum() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_TngNumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_TngNum' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_TngNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_UseNum() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_UseNumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_UseNum' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_UseNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_VetNum() As String
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_VetNumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_VetNum' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLog.Log_VetNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Log_IsNew() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableLog.Log_IsNewColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log_IsNew' in table 'Log' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableLog.Log_IsNewColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_StartNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_StartColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_StartNull()
            Me(Me.tableLog.Log_StartColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_EndNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_EndColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_EndNull()
            Me(Me.tableLog.Log_EndColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_UserNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_UserColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_UserNull()
            Me(Me.tableLog.Log_UserColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_EntryTypeNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_EntryTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_EntryTypeNull()
            Me(Me.tableLog.Log_EntryTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_EntryNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_EntryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_EntryNull()
            Me(Me.tableLog.Log_EntryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_StampNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_StampColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_StampNull()
            Me(Me.tableLog.Log_StampColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_LocationNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_LocationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_LocationNull()
            Me(Me.tableLog.Log_LocationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_TngExistsNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_TngExistsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_TngExistsNull()
            Me(Me.tableLog.Log_TngExistsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_UseExistsNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_UseExistsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_UseExistsNull()
            Me(Me.tableLog.Log_UseExistsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_ReferenceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_ReferenceNull()
            Me(Me.tableLog.Log_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_TngNumNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_TngNumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_TngNumNull()
            Me(Me.tableLog.Log_TngNumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_UseNumNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_UseNumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_UseNumNull()
            Me(Me.tableLog.Log_UseNumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_VetNumNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_VetNumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_VetNumNull()
            Me(Me.tableLog.Log_VetNumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLog_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableLog.Log_IsNewColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLog_IsNewNull()
            Me(Me.tableLog.Log_IsNewColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetCiteRows() As CiteRow()
            If (Me.Table.ChildRelations("{9529804F-6FE9-41AD-A664-438D20F53D3C}") Is Nothing) Then
                Return New CiteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{9529804F-6FE9-41AD-A664-438D20F53D3C}")), CiteRow())
            End If
        End Function
    End Class

    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LogTypeRow
        Inherits Global.System.Data.DataRow

        Private tableLogType As LogTypeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLogType = CType(Me.Table, LogTypeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogType_ID() As String
            Get
                Return CType(Me(Me.tableLogType.LogType_IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableLogType.LogType_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogType_Type() As String
            Get
                Try
                    Return CType(Me(Me.tableLogType.LogType_TypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogType_Type' in table 'LogType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLogType.LogType_TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogType_Stamp() As Date
            Get
                Try
                    Return CType(Me(Me.tableLogType.LogType_StampColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogType_Stamp' in table 'LogType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableLogType.LogType_StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogType_IsNew() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableLogType.LogType_IsNewColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogType_IsNew' in table 'LogType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableLogType.LogType_IsNewColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogType_TypeNull() As Boolean
            Return Me.IsNull(Me.tableLogType.LogType_TypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogType_TypeNull()
            Me(Me.tableLogType.LogType_TypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogType_StampNull() As Boolean
            Return Me.IsNull(Me.tableLogType.LogType_StampColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogType_StampNull()
            Me(Me.tableLogType.LogType_StampColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogType_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableLogType.LogType_IsNewColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogType_IsNewNull()
            Me(Me.tableLogType.LogType_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CiteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CiteRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As CiteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As CiteRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LogRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LogRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LogTypeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LogTypeRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LogTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LogTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
