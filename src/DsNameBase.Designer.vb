Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsNameBase"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsNameBase
    Inherits Global.System.Data.DataSet
    
    Private tableAddress As AddressDataTable
    
    Private tabletblMain As tblMainDataTable
    
    Private tableEmployers As EmployersDataTable
    
    Private tablePhone As PhoneDataTable
    
    Private tabletblAgency As tblAgencyDataTable
    
    Private tabletblAlias As tblAliasDataTable
    
    Private tabletblFlags As tblFlagsDataTable
    
    Private tabletblNumTypes As tblNumTypesDataTable
    
    Private tabletblVarNums As tblVarNumsDataTable
    
    Private relationtblMainAddress As Global.System.Data.DataRelation
    
    Private relationtblMainEmployers As Global.System.Data.DataRelation
    
    Private relationtblMainPhone As Global.System.Data.DataRelation
    
    Private relationtblMaintblAlias As Global.System.Data.DataRelation
    
    Private relationtblMaintblFlags As Global.System.Data.DataRelation
    
    Private relationtblMaintblVarNums As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Address")) Is Nothing) Then
                MyBase.Tables.Add(New AddressDataTable(ds.Tables("Address")))
            End If
            If (Not (ds.Tables("tblMain")) Is Nothing) Then
                MyBase.Tables.Add(New tblMainDataTable(ds.Tables("tblMain")))
            End If
            If (Not (ds.Tables("Employers")) Is Nothing) Then
                MyBase.Tables.Add(New EmployersDataTable(ds.Tables("Employers")))
            End If
            If (Not (ds.Tables("Phone")) Is Nothing) Then
                MyBase.Tables.Add(New PhoneDataTable(ds.Tables("Phone")))
            End If
            If (Not (ds.Tables("tblAgency")) Is Nothing) Then
                MyBase.Tables.Add(New tblAgencyDataTable(ds.Tables("tblAgency")))
            End If
            If (Not (ds.Tables("tblAlias")) Is Nothing) Then
                MyBase.Tables.Add(New tblAliasDataTable(ds.Tables("tblAlias")))
            End If
            If (Not (ds.Tables("tblFlags")) Is Nothing) Then
                MyBase.Tables.Add(New tblFlagsDataTable(ds.Tables("tblFlags")))
            End If
            If (Not (ds.Tables("tblNumTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblNumTypesDataTable(ds.Tables("tblNumTypes")))
            End If
            If (Not (ds.Tables("tblVarNums")) Is Nothing) Then
                MyBase.Tables.Add(New tblVarNumsDataTable(ds.Tables("tblVarNums")))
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
    Public ReadOnly Property Address() As AddressDataTable
        Get
            Return Me.tableAddress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMain() As tblMainDataTable
        Get
            Return Me.tabletblMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employers() As EmployersDataTable
        Get
            Return Me.tableEmployers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Phone() As PhoneDataTable
        Get
            Return Me.tablePhone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAgency() As tblAgencyDataTable
        Get
            Return Me.tabletblAgency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAlias() As tblAliasDataTable
        Get
            Return Me.tabletblAlias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFlags() As tblFlagsDataTable
        Get
            Return Me.tabletblFlags
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNumTypes() As tblNumTypesDataTable
        Get
            Return Me.tabletblNumTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblVarNums() As tblVarNumsDataTable
        Get
            Return Me.tabletblVarNums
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
        Dim cln As DsNameBase = CType(MyBase.Clone,DsNameBase)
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
            If (Not (ds.Tables("Address")) Is Nothing) Then
                MyBase.Tables.Add(New AddressDataTable(ds.Tables("Address")))
            End If
            If (Not (ds.Tables("tblMain")) Is Nothing) Then
                MyBase.Tables.Add(New tblMainDataTable(ds.Tables("tblMain")))
            End If
            If (Not (ds.Tables("Employers")) Is Nothing) Then
                MyBase.Tables.Add(New EmployersDataTable(ds.Tables("Employers")))
            End If
            If (Not (ds.Tables("Phone")) Is Nothing) Then
                MyBase.Tables.Add(New PhoneDataTable(ds.Tables("Phone")))
            End If
            If (Not (ds.Tables("tblAgency")) Is Nothing) Then
                MyBase.Tables.Add(New tblAgencyDataTable(ds.Tables("tblAgency")))
            End If
            If (Not (ds.Tables("tblAlias")) Is Nothing) Then
                MyBase.Tables.Add(New tblAliasDataTable(ds.Tables("tblAlias")))
            End If
            If (Not (ds.Tables("tblFlags")) Is Nothing) Then
                MyBase.Tables.Add(New tblFlagsDataTable(ds.Tables("tblFlags")))
            End If
            If (Not (ds.Tables("tblNumTypes")) Is Nothing) Then
                MyBase.Tables.Add(New tblNumTypesDataTable(ds.Tables("tblNumTypes")))
            End If
            If (Not (ds.Tables("tblVarNums")) Is Nothing) Then
                MyBase.Tables.Add(New tblVarNumsDataTable(ds.Tables("tblVarNums")))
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
        Me.tableAddress = CType(MyBase.Tables("Address"),AddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAddress) Is Nothing) Then
                Me.tableAddress.InitVars
            End If
        End If
        Me.tabletblMain = CType(MyBase.Tables("tblMain"),tblMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMain) Is Nothing) Then
                Me.tabletblMain.InitVars
            End If
        End If
        Me.tableEmployers = CType(MyBase.Tables("Employers"),EmployersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployers) Is Nothing) Then
                Me.tableEmployers.InitVars
            End If
        End If
        Me.tablePhone = CType(MyBase.Tables("Phone"),PhoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePhone) Is Nothing) Then
                Me.tablePhone.InitVars
            End If
        End If
        Me.tabletblAgency = CType(MyBase.Tables("tblAgency"),tblAgencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAgency) Is Nothing) Then
                Me.tabletblAgency.InitVars
            End If
        End If
        Me.tabletblAlias = CType(MyBase.Tables("tblAlias"),tblAliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAlias) Is Nothing) Then
                Me.tabletblAlias.InitVars
            End If
        End If
        Me.tabletblFlags = CType(MyBase.Tables("tblFlags"),tblFlagsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFlags) Is Nothing) Then
                Me.tabletblFlags.InitVars
            End If
        End If
        Me.tabletblNumTypes = CType(MyBase.Tables("tblNumTypes"),tblNumTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNumTypes) Is Nothing) Then
                Me.tabletblNumTypes.InitVars
            End If
        End If
        Me.tabletblVarNums = CType(MyBase.Tables("tblVarNums"),tblVarNumsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVarNums) Is Nothing) Then
                Me.tabletblVarNums.InitVars
            End If
        End If
        Me.relationtblMainAddress = Me.Relations("tblMainAddress")
        Me.relationtblMainEmployers = Me.Relations("tblMainEmployers")
        Me.relationtblMainPhone = Me.Relations("tblMainPhone")
        Me.relationtblMaintblAlias = Me.Relations("tblMaintblAlias")
        Me.relationtblMaintblFlags = Me.Relations("tblMaintblFlags")
        Me.relationtblMaintblVarNums = Me.Relations("tblMaintblVarNums")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsNameBase"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsNameBase.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAddress = New AddressDataTable()
        MyBase.Tables.Add(Me.tableAddress)
        Me.tabletblMain = New tblMainDataTable()
        MyBase.Tables.Add(Me.tabletblMain)
        Me.tableEmployers = New EmployersDataTable()
        MyBase.Tables.Add(Me.tableEmployers)
        Me.tablePhone = New PhoneDataTable()
        MyBase.Tables.Add(Me.tablePhone)
        Me.tabletblAgency = New tblAgencyDataTable()
        MyBase.Tables.Add(Me.tabletblAgency)
        Me.tabletblAlias = New tblAliasDataTable()
        MyBase.Tables.Add(Me.tabletblAlias)
        Me.tabletblFlags = New tblFlagsDataTable()
        MyBase.Tables.Add(Me.tabletblFlags)
        Me.tabletblNumTypes = New tblNumTypesDataTable()
        MyBase.Tables.Add(Me.tabletblNumTypes)
        Me.tabletblVarNums = New tblVarNumsDataTable()
        MyBase.Tables.Add(Me.tabletblVarNums)
        Me.relationtblMainAddress = New Global.System.Data.DataRelation("tblMainAddress", New Global.System.Data.DataColumn() {Me.tabletblMain.Main_IDColumn}, New Global.System.Data.DataColumn() {Me.tableAddress.Main_IDColumn}, false)
        Me.Relations.Add(Me.relationtblMainAddress)
        Me.relationtblMainEmployers = New Global.System.Data.DataRelation("tblMainEmployers", New Global.System.Data.DataColumn() {Me.tabletblMain.Main_IDColumn}, New Global.System.Data.DataColumn() {Me.tableEmployers.Main_IDColumn}, false)
        Me.Relations.Add(Me.relationtblMainEmployers)
        Me.relationtblMainPhone = New Global.System.Data.DataRelation("tblMainPhone", New Global.System.Data.DataColumn() {Me.tabletblMain.Main_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePhone.Main_IdColumn}, false)
        Me.Relations.Add(Me.relationtblMainPhone)
        Me.relationtblMaintblAlias = New Global.System.Data.DataRelation("tblMaintblAlias", New Global.System.Data.DataColumn() {Me.tabletblMain.Main_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblAlias.Main_IDColumn}, false)
        Me.Relations.Add(Me.relationtblMaintblAlias)
        Me.relationtblMaintblFlags = New Global.System.Data.DataRelation("tblMaintblFlags", New Global.System.Data.DataColumn() {Me.tabletblMain.Main_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblFlags.Main_IDColumn}, false)
        Me.Relations.Add(Me.relationtblMaintblFlags)
        Me.relationtblMaintblVarNums = New Global.System.Data.DataRelation("tblMaintblVarNums", New Global.System.Data.DataColumn() {Me.tabletblMain.Main_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblVarNums.Main_IDColumn}, false)
        Me.Relations.Add(Me.relationtblMaintblVarNums)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAddress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePhone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAgency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAlias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblFlags() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblNumTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblVarNums() As Boolean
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
        Dim ds As DsNameBase = New DsNameBase()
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AddressDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAddress_ID As Global.System.Data.DataColumn
        
        Private columnAddress_Address1 As Global.System.Data.DataColumn
        
        Private columnAddress_Address2 As Global.System.Data.DataColumn
        
        Private columnAddress_City As Global.System.Data.DataColumn
        
        Private columnAddress_State As Global.System.Data.DataColumn
        
        Private columnAddress_Zip As Global.System.Data.DataColumn
        
        Private columnAddress_Type As Global.System.Data.DataColumn
        
        Private columnAddress_Stamp As Global.System.Data.DataColumn
        
        Private columnAddress_Country As Global.System.Data.DataColumn
        
        Private columnMain_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Address"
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
        Public ReadOnly Property Address_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Address1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Address2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Main_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMain_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AddressRow
            Get
                Return CType(Me.Rows(index),AddressRow)
            End Get
        End Property
        
        Public Event AddressRowChanging As AddressRowChangeEventHandler
        
        Public Event AddressRowChanged As AddressRowChangeEventHandler
        
        Public Event AddressRowDeleting As AddressRowChangeEventHandler
        
        Public Event AddressRowDeleted As AddressRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAddressRow(ByVal row As AddressRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAddressRow(ByVal Address_ID As String, ByVal Address_Address1 As String, ByVal Address_Address2 As String, ByVal Address_City As String, ByVal Address_State As String, ByVal Address_Zip As String, ByVal Address_Type As String, ByVal Address_Stamp As Date, ByVal Address_Country As String, ByVal parenttblMainRowBytblMainAddress As tblMainRow) As AddressRow
            Dim rowAddressRow As AddressRow = CType(Me.NewRow,AddressRow)
            Dim columnValuesArray() As Object = New Object() {Address_ID, Address_Address1, Address_Address2, Address_City, Address_State, Address_Zip, Address_Type, Address_Stamp, Address_Country, Nothing}
            If (Not (parenttblMainRowBytblMainAddress) Is Nothing) Then
                columnValuesArray(9) = parenttblMainRowBytblMainAddress(0)
            End If
            rowAddressRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAddressRow)
            Return rowAddressRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAddress_ID(ByVal Address_ID As String) As AddressRow
            Return CType(Me.Rows.Find(New Object() {Address_ID}),AddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
