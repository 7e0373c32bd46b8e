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
 Global.System.Xml.Serialization.XmlRootAttribute("K9ExpenseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class K9ExpenseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblACCOUNT As tblACCOUNTDataTable
    
    Private tabletblACCTYPE As tblACCTYPEDataTable
    
    Private tabletblMaintLog As tblMaintLogDataTable
    
    Private tabletblMaintRem As tblMaintRemDataTable
    
    Private tabletblMaintTypes As tblMaintTypesDataTable
    
    Private tabletblNameList As tblNameListDataTable
    
    Private tabletblSubTypes As tblSubTypesDataTable
    
    Private tabletblTypes As tblTypesDataTable
    
    Private tabletblCheckData As tblCheckDataDataTable
    
    Private relationtblACCTYPEtblACCOUNT As Global.System.Data.DataRelation
    
    Private _relation_B14B1386_971B_4F66_8D62_5153EDBB36D5_ As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New tblACCOUNTDataTable(ds.Tables("tblACCOUNT")))
            End If
            If (Not (ds.Tables("tblACCTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New tblACCTYPEDataTable(ds.Tables("tblACCTYPE")))
            End If
            If (Not (ds.Tables("tblMaintLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintLogDataTable(ds.Tables("tblMaintLog")))
            End If
            If (Not (ds.Tables("tblMaintRem")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintRemDataTable(ds.Tables("tblMaintRem")))
            End If
            If (Not (ds.Tables("tblMaintTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintTypesDataTable(ds.Tables("tblMaintTypes")))
            End If
            If (Not (ds.Tables("tblNameList")) Is Nothing) Then
                MyBase.Tables.Add(New tblNameListDataTable(ds.Tables("tblNameList")))
            End If
            If (Not (ds.Tables("tblSubTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblSubTypesDataTable(ds.Tables("tblSubTypes")))
            End If
            If (Not (ds.Tables("tblTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblTypesDataTable(ds.Tables("tblTypes")))
            End If
            If (Not (ds.Tables("tblCheckData")) Is Nothing) Then
                MyBase.Tables.Add(New tblCheckDataDataTable(ds.Tables("tblCheckData")))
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
    Public ReadOnly Property tblACCOUNT() As tblACCOUNTDataTable
        Get
            Return Me.tabletblACCOUNT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblACCTYPE() As tblACCTYPEDataTable
        Get
            Return Me.tabletblACCTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMaintLog() As tblMaintLogDataTable
        Get
            Return Me.tabletblMaintLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMaintRem() As tblMaintRemDataTable
        Get
            Return Me.tabletblMaintRem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMaintTypes() As tblMaintTypesDataTable
        Get
            Return Me.tabletblMaintTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNameList() As tblNameListDataTable
        Get
            Return Me.tabletblNameList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSubTypes() As tblSubTypesDataTable
        Get
            Return Me.tabletblSubTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTypes() As tblTypesDataTable
        Get
            Return Me.tabletblTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCheckData() As tblCheckDataDataTable
        Get
            Return Me.tabletblCheckData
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
        Dim cln As K9ExpenseDataSet = CType(MyBase.Clone,K9ExpenseDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New tblACCOUNTDataTable(ds.Tables("tblACCOUNT")))
            End If
            If (Not (ds.Tables("tblACCTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New tblACCTYPEDataTable(ds.Tables("tblACCTYPE")))
            End If
            If (Not (ds.Tables("tblMaintLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintLogDataTable(ds.Tables("tblMaintLog")))
            End If
            If (Not (ds.Tables("tblMaintRem")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintRemDataTable(ds.Tables("tblMaintRem")))
            End If
            If (Not (ds.Tables("tblMaintTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintTypesDataTable(ds.Tables("tblMaintTypes")))
            End If
            If (Not (ds.Tables("tblNameList")) Is Nothing) Then
                MyBase.Tables.Add(New tblNameListDataTable(ds.Tables("tblNameList")))
            End If
            If (Not (ds.Tables("tblSubTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblSubTypesDataTable(ds.Tables("tblSubTypes")))
            End If
            If (Not (ds.Tables("tblTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblTypesDataTable(ds.Tables("tblTypes")))
            End If
            If (Not (ds.Tables("tblCheckData")) Is Nothing) Then
                MyBase.Tables.Add(New tblCheckDataDataTable(ds.Tables("tblCheckData")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tabletblACCOUNT = CType(MyBase.Tables("tblACCOUNT"),tblACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblACCOUNT) Is Nothing) Then
                Me.tabletblACCOUNT.InitVars
            End If
        End If
        Me.tabletblACCTYPE = CType(MyBase.Tables("tblACCTYPE"),tblACCTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblACCTYPE) Is Nothing) Then
                Me.tabletblACCTYPE.InitVars
            End If
        End If
        Me.tabletblMaintLog = CType(MyBase.Tables("tblMaintLog"),tblMaintLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMaintLog) Is Nothing) Then
                Me.tabletblMaintLog.InitVars
            End If
        End If
        Me.tabletblMaintRem = CType(MyBase.Tables("tblMaintRem"),tblMaintRemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMaintRem) Is Nothing) Then
                Me.tabletblMaintRem.InitVars
            End If
        End If
        Me.tabletblMaintTypes = CType(MyBase.Tables("tblMaintTypes"),tblMaintTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMaintTypes) Is Nothing) Then
                Me.tabletblMaintTypes.InitVars
            End If
        End If
        Me.tabletblNameList = CType(MyBase.Tables("tblNameList"),tblNameListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNameList) Is Nothing) Then
                Me.tabletblNameList.InitVars
            End If
        End If
        Me.tabletblSubTypes = CType(MyBase.Tables("tblSubTypes"),tblSubTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSubTypes) Is Nothing) Then
                Me.tabletblSubTypes.InitVars
            End If
        End If
        Me.tabletblTypes = CType(MyBase.Tables("tblTypes"),tblTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTypes) Is Nothing) Then
                Me.tabletblTypes.InitVars
            End If
        End If
        Me.tabletblCheckData = CType(MyBase.Tables("tblCheckData"),tblCheckDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCheckData) Is Nothing) Then
                Me.tabletblCheckData.InitVars
            End If
        End If
        Me.relationtblACCTYPEtblACCOUNT = Me.Relations("tblACCTYPEtblACCOUNT")
        Me._relation_B14B1386_971B_4F66_8D62_5153EDBB36D5_ = Me.Relations("{B14B1386-971B-4F66-8D62-5153EDBB36D5}")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "K9ExpenseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/K9ExpenseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblACCOUNT = New tblACCOUNTDataTable()
        MyBase.Tables.Add(Me.tabletblACCOUNT)
        Me.tabletblACCTYPE = New tblACCTYPEDataTable()
        MyBase.Tables.Add(Me.tabletblACCTYPE)
        Me.tabletblMaintLog = New tblMaintLogDataTable()
        MyBase.Tables.Add(Me.tabletblMaintLog)
        Me.tabletblMaintRem = New tblMaintRemDataTable()
        MyBase.Tables.Add(Me.tabletblMaintRem)
        Me.tabletblMaintTypes = New tblMaintTypesDataTable()
        MyBase.Tables.Add(Me.tabletblMaintTypes)
        Me.tabletblNameList = New tblNameListDataTable()
        MyBase.Tables.Add(Me.tabletblNameList)
        Me.tabletblSubTypes = New tblSubTypesDataTable()
        MyBase.Tables.Add(Me.tabletblSubTypes)
        Me.tabletblTypes = New tblTypesDataTable()
        MyBase.Tables.Add(Me.tabletblTypes)
        Me.tabletblCheckData = New tblCheckDataDataTable()
        MyBase.Tables.Add(Me.tabletblCheckData)
        Me.relationtblACCTYPEtblACCOUNT = New Global.System.Data.DataRelation("tblACCTYPEtblACCOUNT", New Global.System.Data.DataColumn() {Me.tabletblACCTYPE.ACCTYPE_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblACCOUNT.ACCTYPE_IDColumn}, false)
        Me.Relations.Add(Me.relationtblACCTYPEtblACCOUNT)
        Me._relation_B14B1386_971B_4F66_8D62_5153EDBB36D5_ = New Global.System.Data.DataRelation("{B14B1386-971B-4F66-8D62-5153EDBB36D5}", New Global.System.Data.DataColumn() {Me.tabletblMaintTypes.MaintTypes_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMaintRem.MaintRem_TypeIDColumn}, false)
        Me.Relations.Add(Me._relation_B14B1386_971B_4F66_8D62_5153EDBB36D5_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblACCOUNT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblACCTYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMaintLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMaintRem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMaintTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblNameList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSubTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCheckData() As Boolean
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
        Dim ds As K9ExpenseDataSet = New K9ExpenseDataSet()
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
    Partial Public Class tblACCOUNTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCOUNT_ID As Global.System.Data.DataColumn
        
        Private columnACCOUNT_Name As Global.System.Data.DataColumn
        
        Private columnACCOUNT_Holder As Global.System.Data.DataColumn
        
        Private columnACCOUNT_Number As Global.System.Data.DataColumn
        
        Private columnACCOUNT_RoutingNum As Global.System.Data.DataColumn
        
        Private columnACCTYPE_ID As Global.System.Data.DataColumn
        
        Private columnACCOUNT_Active As Global.System.Data.DataColumn
        
        Private columnACCOUNT_Balance As Global.System.Data.DataColumn
        
        Private columnACCOUNT_1 As Global.System.Data.DataColumn
        
        Private columnACCOUNT_2 As Global.System.Data.DataColumn
        
        Private columnACCOUNT_3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblACCOUNT"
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
        Public ReadOnly Property ACCOUNT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_HolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_Holder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_RoutingNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_RoutingNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCTYPE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCTYPE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_Active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_Balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblACCOUNTRow
            Get
                Return CType(Me.Rows(index),tblACCOUNTRow)
            End Get
        End Property
        
        Public Event tblACCOUNTRowChanging As tblACCOUNTRowChangeEventHandler
        
        Public Event tblACCOUNTRowChanged As tblACCOUNTRowChangeEventHandler
        
        Public Event tblACCOUNTRowDeleting As tblACCOUNTRowChangeEventHandler
        
        Public Event tblACCOUNTRowDeleted As tblACCOUNTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblACCOUNTRow(ByVal row As tblACCOUNTRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
