Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsTngReport"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableLogCiteTable As LogCiteTableDataTable
    
    Private tableUsageReportData As UsageReportDataDataTable
    
    Private tableNameTable As NameTableDataTable
    
    Private tableUOFreport As UOFreportDataTable
    
    Private tableUsageActs As UsageActsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("LogCiteTable")) Is Nothing) Then
                MyBase.Tables.Add(New LogCiteTableDataTable(ds.Tables("LogCiteTable")))
            End If
            If (Not (ds.Tables("UsageReportData")) Is Nothing) Then
                MyBase.Tables.Add(New UsageReportDataDataTable(ds.Tables("UsageReportData")))
            End If
            If (Not (ds.Tables("NameTable")) Is Nothing) Then
                MyBase.Tables.Add(New NameTableDataTable(ds.Tables("NameTable")))
            End If
            If (Not (ds.Tables("UOFreport")) Is Nothing) Then
                MyBase.Tables.Add(New UOFreportDataTable(ds.Tables("UOFreport")))
            End If
            If (Not (ds.Tables("UsageActs")) Is Nothing) Then
                MyBase.Tables.Add(New UsageActsDataTable(ds.Tables("UsageActs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogCiteTable() As LogCiteTableDataTable
        Get
            Return Me.tableLogCiteTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UsageReportData() As UsageReportDataDataTable
        Get
            Return Me.tableUsageReportData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NameTable() As NameTableDataTable
        Get
            Return Me.tableNameTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UOFreport() As UOFreportDataTable
        Get
            Return Me.tableUOFreport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UsageActs() As UsageActsDataTable
        Get
            Return Me.tableUsageActs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTngReport = CType(MyBase.Clone,DsTngReport)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("LogCiteTable")) Is Nothing) Then
                MyBase.Tables.Add(New LogCiteTableDataTable(ds.Tables("LogCiteTable")))
            End If
            If (Not (ds.Tables("UsageReportData")) Is Nothing) Then
                MyBase.Tables.Add(New UsageReportDataDataTable(ds.Tables("UsageReportData")))
            End If
            If (Not (ds.Tables("NameTable")) Is Nothing) Then
                MyBase.Tables.Add(New NameTableDataTable(ds.Tables("NameTable")))
            End If
            If (Not (ds.Tables("UOFreport")) Is Nothing) Then
                MyBase.Tables.Add(New UOFreportDataTable(ds.Tables("UOFreport")))
            End If
            If (Not (ds.Tables("UsageActs")) Is Nothing) Then
                MyBase.Tables.Add(New UsageActsDataTable(ds.Tables("UsageActs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableLogCiteTable = CType(MyBase.Tables("LogCiteTable"),LogCiteTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogCiteTable) Is Nothing) Then
                Me.tableLogCiteTable.InitVars
            End If
        End If
        Me.tableUsageReportData = CType(MyBase.Tables("UsageReportData"),UsageReportDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsageReportData) Is Nothing) Then
                Me.tableUsageReportData.InitVars
            End If
        End If
        Me.tableNameTable = CType(MyBase.Tables("NameTable"),NameTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNameTable) Is Nothing) Then
                Me.tableNameTable.InitVars
            End If
        End If
        Me.tableUOFreport = CType(MyBase.Tables("UOFreport"),UOFreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUOFreport) Is Nothing) Then
                Me.tableUOFreport.InitVars
            End If
        End If
        Me.tableUsageActs = CType(MyBase.Tables("UsageActs"),UsageActsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsageActs) Is Nothing) Then
                Me.tableUsageActs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsTngReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTngReport.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDataTable1 = New DataTable1DataTable
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableLogCiteTable = New LogCiteTableDataTable
        MyBase.Tables.Add(Me.tableLogCiteTable)
        Me.tableUsageReportData = New UsageReportDataDataTable
        MyBase.Tables.Add(Me.tableUsageReportData)
        Me.tableNameTable = New NameTableDataTable
        MyBase.Tables.Add(Me.tableNameTable)
        Me.tableUOFreport = New UOFreportDataTable
        MyBase.Tables.Add(Me.tableUOFreport)
        Me.tableUsageActs = New UsageActsDataTable
        MyBase.Tables.Add(Me.tableUsageActs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLogCiteTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsageReportData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNameTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUOFreport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsageActs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsTngReport = New DsTngReport
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTNG_ID As Global.System.Data.DataColumn
        
        Private columnTNG_Date As Global.System.Data.DataColumn
        
        Private columnTNG_Start As Global.System.Data.DataColumn
        
        Private columnTNG_Finish As Global.System.Data.DataColumn
        
        Private columnTNG_TotalTime As Global.System.Data.DataColumn
        
        Private columnTNG_Handler As Global.System.Data.DataColumn
        
        Private columnTNG_K9 As Global.System.Data.DataColumn
        
        Private columnTNG_Location As Global.System.Data.DataColumn
        
        Private columnTNG_City As Global.System.Data.DataColumn
        
        Private columnTNG_District As Global.System.Data.DataColumn
        
        Private columnTNG_Summary As Global.System.Data.DataColumn
        
        Private columnTNG_HandlerComments As Global.System.Data.DataColumn
        
        Private columnTNG_Count As Global.System.Data.DataColumn
        
        Private columnTNG_TeamType As Global.System.Data.DataColumn
        
        Private columnTNG_StartMiles As Global.System.Data.DataColumn
        
        Private columnTNG_EndMiles As Global.System.Data.DataColumn
        
        Private columnTNG_TotalMiles As Global.System.Data.DataColumn
        
        Private columnTNG_GroundCond As Global.System.Data.DataColumn
        
        Private columnTNG_Weather1 As Global.System.Data.DataColumn
        
        Private columnTNG_Weather2 As Global.System.Data.DataColumn
        
        Private columnTNG_Temp As Global.System.Data.DataColumn
        
        Private columnTNG_WindDir As Global.System.Data.DataColumn
        
        Private columnTNG_DutyStat As Global.System.Data.DataColumn
        
        Private columnTNG_HandlerTraining As Global.System.Data.DataColumn
        
        Private columnTNG_Type As Global.System.Data.DataColumn
        
        Private columnTNG_TeamID As Global.System.Data.DataColumn
        
        Private columnTNG_CompTime As Global.System.Data.DataColumn
        
        Private columnTNG_NonComp As Global.System.Data.DataColumn
        
        Private columnTNG_ClassName As Global.System.Data.DataColumn
        
        Private columnTNG_Classinfo As Global.System.Data.DataColumn
        
        Private columnTNG_ClassToResume As Global.System.Data.DataColumn
        
        Private columnTNG_AgyNumber As Global.System.Data.DataColumn
        
        Private columnTNG_ActPresent As Global.System.Data.DataColumn
        
        Private columnTngAct_ID As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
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
        
        Private columnAGY_AgencyName As Global.System.Data.DataColumn
        
        Private columnTngAct_SearchEval As Global.System.Data.DataColumn
        
        Private columnTngAct_IndicateEval As Global.System.Data.DataColumn
        
        Private columnTngAct_DifficultyEval As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackDistFt As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackScentItemUsed As Global.System.Data.DataColumn
        
        Private columnTngAct_TrackScentItem As Global.System.Data.DataColumn
        
        Private columnTngAct_DistractionExpl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable1"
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
        Public ReadOnly Property TNG_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_FinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Finish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_TotalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_TotalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_K9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_K9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_District
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_SummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Summary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_HandlerCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_HandlerComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_TeamTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_TeamType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_StartMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_StartMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_EndMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_EndMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_TotalMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_TotalMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_GroundCondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_GroundCond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_Weather1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Weather1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_Weather2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Weather2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_WindDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_WindDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_DutyStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_DutyStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_HandlerTrainingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_HandlerTraining
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_TeamIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_TeamID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_CompTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_CompTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_NonCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_NonComp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_ClassNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_ClassName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_ClassinfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Classinfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_ClassToResumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_ClassToResume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_AgyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_AgyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_ActPresentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_ActPresent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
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
        Public ReadOnly Property AGY_AgencyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGY_AgencyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TngAct_SearchEvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTngAct_SearchEval
            End Get
        End Property
        
        Public Event DataTable1RowChanging As DataTable1RowChangeEventHandler
        
        Public Event DataTable1RowChanged As DataTable1RowChangeEventHandler
        
        Public Event DataTable1RowDeleting As DataTable1RowChangeEventHandler
        
        Public Event DataTable1RowDeleted As DataTable1RowChangeEventHandler
        
    End Class
    
End Class
