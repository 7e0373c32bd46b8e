Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WELDEFENDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet

    Private tableaccountnames As accountnamesDataTable

    Private tableactivitycodes As activitycodesDataTable

    Private tableAgencyInfo As AgencyInfoDataTable

    Private tableaidtypes As aidtypesDataTable

    Private tablecerts As certsDataTable

    Private tablecerttypes As certtypesDataTable

    Private tableContactkeyword As ContactkeywordDataTable

    Private tablecontacts As contactsDataTable

    Private tabledistricts As districtsDataTable

    Private tablegroundcond As groundcondDataTable

    Private tablehandlerinfo As handlerinfoDataTable

    Private tablehideloc As hidelocDataTable

    Private tablek9info As k9infoDataTable

    Private tableresumeentries As resumeentriesDataTable

    Private tablesessiontype As sessiontypeDataTable

    Private tablestatetable As statetableDataTable

    Private tablesuspects As suspectsDataTable

    Private tableteamtypes As teamtypesDataTable

    Private tabletrainingacts As trainingactsDataTable

    Private tabletrainingaids As trainingaidsDataTable

    Private tabletrainingtypes As trainingtypesDataTable

    Private tabletrainsched As trainschedDataTable

    Private tabletreatmenttypes As treatmenttypesDataTable

    Private tableUnittable As UnittableDataTable

    Private tableUOF As UOFDataTable

    Private tableUOFofficers As UOFofficersDataTable

    Private tableusageacts As usageactsDataTable

    Private tableusagefindtypes As usagefindtypesDataTable

    Private tableusagetypes As usagetypesDataTable

    Private tablevehicles As vehiclesDataTable

    Private tablevettreatment As vettreatmentDataTable

    Private tableweather As weatherDataTable

    Private tablewgtunits As wgtunitsDataTable

    Private tableUSEMain As USEMainDataTable

    Private tableaggressacts As aggressactsDataTable

    Private tabletraining As trainingDataTable

    Private tablePicInfo As PicInfoDataTable

    Private tableBolo As BoloDataTable

    Private tableBoloVeh As BoloVehDataTable

    Private relationUOFUOFofficers As Global.System.Data.DataRelation

    Private relationusagesuspects As Global.System.Data.DataRelation

    Private relationusageusageacts As Global.System.Data.DataRelation

    Private relationusagevehicles As Global.System.Data.DataRelation

    Private relationtrainingtrainingacts As Global.System.Data.DataRelation

    Private relationcerts_certtypes As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("accountnames")) Is Nothing) Then
                MyBase.Tables.Add(New accountnamesDataTable(ds.Tables("accountnames")))
            End If
            If (Not (ds.Tables("activitycodes")) Is Nothing) Then
                MyBase.Tables.Add(New activitycodesDataTable(ds.Tables("activitycodes")))
            End If
            If (Not (ds.Tables("AgencyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New AgencyInfoDataTable(ds.Tables("AgencyInfo")))
            End If
            If (Not (ds.Tables("aidtypes")) Is Nothing) Then
                MyBase.Tables.Add(New aidtypesDataTable(ds.Tables("aidtypes")))
            End If
            If (Not (ds.Tables("certs")) Is Nothing) Then
                MyBase.Tables.Add(New certsDataTable(ds.Tables("certs")))
            End If
            If (Not (ds.Tables("certtypes")) Is Nothing) Then
                MyBase.Tables.Add(New certtypesDataTable(ds.Tables("certtypes")))
            End If
            If (Not (ds.Tables("Contactkeyword")) Is Nothing) Then
                MyBase.Tables.Add(New ContactkeywordDataTable(ds.Tables("Contactkeyword")))
            End If
            If (Not (ds.Tables("contacts")) Is Nothing) Then
                MyBase.Tables.Add(New contactsDataTable(ds.Tables("contacts")))
            End If
            If (Not (ds.Tables("districts")) Is Nothing) Then
                MyBase.Tables.Add(New districtsDataTable(ds.Tables("districts")))
            End If
            If (Not (ds.Tables("groundcond")) Is Nothing) Then
                MyBase.Tables.Add(New groundcondDataTable(ds.Tables("groundcond")))
            End If
            If (Not (ds.Tables("handlerinfo")) Is Nothing) Then
                MyBase.Tables.Add(New handlerinfoDataTable(ds.Tables("handlerinfo")))
            End If
            If (Not (ds.Tables("hideloc")) Is Nothing) Then
                MyBase.Tables.Add(New hidelocDataTable(ds.Tables("hideloc")))
            End If
            If (Not (ds.Tables("k9info")) Is Nothing) Then
                MyBase.Tables.Add(New k9infoDataTable(ds.Tables("k9info")))
            End If
            If (Not (ds.Tables("resumeentries")) Is Nothing) Then
                MyBase.Tables.Add(New resumeentriesDataTable(ds.Tables("resumeentries")))
            End If
            If (Not (ds.Tables("sessiontype")) Is Nothing) Then
                MyBase.Tables.Add(New sessiontypeDataTable(ds.Tables("sessiontype")))
            End If
            If (Not (ds.Tables("statetable")) Is Nothing) Then
                MyBase.Tables.Add(New statetableDataTable(ds.Tables("statetable")))
            End If
            If (Not (ds.Tables("suspects")) Is Nothing) Then
                MyBase.Tables.Add(New suspectsDataTable(ds.Tables("suspects")))
            End If
            If (Not (ds.Tables("teamtypes")) Is Nothing) Then
                MyBase.Tables.Add(New teamtypesDataTable(ds.Tables("teamtypes")))
            End If
            If (Not (ds.Tables("trainingacts")) Is Nothing) Then
                MyBase.Tables.Add(New trainingactsDataTable(ds.Tables("trainingacts")))
            End If
            If (Not (ds.Tables("trainingaids")) Is Nothing) Then
                MyBase.Tables.Add(New trainingaidsDataTable(ds.Tables("trainingaids")))
            End If
            If (Not (ds.Tables("trainingtypes")) Is Nothing) Then
                MyBase.Tables.Add(New trainingtypesDataTable(ds.Tables("trainingtypes")))
            End If
            If (Not (ds.Tables("trainsched")) Is Nothing) Then
                MyBase.Tables.Add(New trainschedDataTable(ds.Tables("trainsched")))
            End If
            If (Not (ds.Tables("treatmenttypes")) Is Nothing) Then
                MyBase.Tables.Add(New treatmenttypesDataTable(ds.Tables("treatmenttypes")))
            End If
            If (Not (ds.Tables("Unittable")) Is Nothing) Then
                MyBase.Tables.Add(New UnittableDataTable(ds.Tables("Unittable")))
            End If
            If (Not (ds.Tables("UOF")) Is Nothing) Then
                MyBase.Tables.Add(New UOFDataTable(ds.Tables("UOF")))
            End If
            If (Not (ds.Tables("UOFofficers")) Is Nothing) Then
                MyBase.Tables.Add(New UOFofficersDataTable(ds.Tables("UOFofficers")))
            End If
            If (Not (ds.Tables("usageacts")) Is Nothing) Then
                MyBase.Tables.Add(New usageactsDataTable(ds.Tables("usageacts")))
            End If
            If (Not (ds.Tables("usagefindtypes")) Is Nothing) Then
                MyBase.Tables.Add(New usagefindtypesDataTable(ds.Tables("usagefindtypes")))
            End If
            If (Not (ds.Tables("usagetypes")) Is Nothing) Then
                MyBase.Tables.Add(New usagetypesDataTable(ds.Tables("usagetypes")))
            End If
            If (Not (ds.Tables("vehicles")) Is Nothing) Then
                MyBase.Tables.Add(New vehiclesDataTable(ds.Tables("vehicles")))
            End If
            If (Not (ds.Tables("vettreatment")) Is Nothing) Then
                MyBase.Tables.Add(New vettreatmentDataTable(ds.Tables("vettreatment")))
            End If
            If (Not (ds.Tables("weather")) Is Nothing) Then
                MyBase.Tables.Add(New weatherDataTable(ds.Tables("weather")))
            End If
            If (Not (ds.Tables("wgtunits")) Is Nothing) Then
                MyBase.Tables.Add(New wgtunitsDataTable(ds.Tables("wgtunits")))
            End If
            If (Not (ds.Tables("USEMain")) Is Nothing) Then
                MyBase.Tables.Add(New USEMainDataTable(ds.Tables("USEMain")))
            End If
            If (Not (ds.Tables("aggressacts")) Is Nothing) Then
                MyBase.Tables.Add(New aggressactsDataTable(ds.Tables("aggressacts")))
            End If
            If (Not (ds.Tables("training")) Is Nothing) Then
                MyBase.Tables.Add(New trainingDataTable(ds.Tables("training")))
            End If
            If (Not (ds.Tables("PicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PicInfoDataTable(ds.Tables("PicInfo")))
            End If
            If (Not (ds.Tables("Bolo")) Is Nothing) Then
                MyBase.Tables.Add(New BoloDataTable(ds.Tables("Bolo")))
            End If
            If (Not (ds.Tables("BoloVeh")) Is Nothing) Then
                MyBase.Tables.Add(New BoloVehDataTable(ds.Tables("BoloVeh")))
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
    Public ReadOnly Property accountnames() As accountnamesDataTable
        Get
            Return Me.tableaccountnames
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property activitycodes() As activitycodesDataTable
        Get
            Return Me.tableactivitycodes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AgencyInfo() As AgencyInfoDataTable
        Get
            Return Me.tableAgencyInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aidtypes() As aidtypesDataTable
        Get
            Return Me.tableaidtypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property certs() As certsDataTable
        Get
            Return Me.tablecerts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property certtypes() As certtypesDataTable
        Get
            Return Me.tablecerttypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Contactkeyword() As ContactkeywordDataTable
        Get
            Return Me.tableContactkeyword
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property contacts() As contactsDataTable
        Get
            Return Me.tablecontacts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property districts() As districtsDataTable
        Get
            Return Me.tabledistricts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property groundcond() As groundcondDataTable
        Get
            Return Me.tablegroundcond
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property handlerinfo() As handlerinfoDataTable
        Get
            Return Me.tablehandlerinfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property hideloc() As hidelocDataTable
        Get
            Return Me.tablehideloc
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property k9info() As k9infoDataTable
        Get
            Return Me.tablek9info
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property resumeentries() As resumeentriesDataTable
        Get
            Return Me.tableresumeentries
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sessiontype() As sessiontypeDataTable
        Get
            Return Me.tablesessiontype
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property statetable() As statetableDataTable
        Get
            Return Me.tablestatetable
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property suspects() As suspectsDataTable
        Get
            Return Me.tablesuspects
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property teamtypes() As teamtypesDataTable
        Get
            Return Me.tableteamtypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property trainingacts() As trainingactsDataTable
        Get
            Return Me.tabletrainingacts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property trainingaids() As trainingaidsDataTable
        Get
            Return Me.tabletrainingaids
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property trainingtypes() As trainingtypesDataTable
        Get
            Return Me.tabletrainingtypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property trainsched() As trainschedDataTable
        Get
            Return Me.tabletrainsched
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property treatmenttypes() As treatmenttypesDataTable
        Get
            Return Me.tabletreatmenttypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Unittable() As UnittableDataTable
        Get
            Return Me.tableUnittable
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property UOF() As UOFDataTable
        Get
            Return Me.tableUOF
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property UOFofficers() As UOFofficersDataTable
        Get
            Return Me.tableUOFofficers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property usageacts() As usageactsDataTable
        Get
            Return Me.tableusageacts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property usagefindtypes() As usagefindtypesDataTable
        Get
            Return Me.tableusagefindtypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property usagetypes() As usagetypesDataTable
        Get
            Return Me.tableusagetypes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property vehicles() As vehiclesDataTable
        Get
            Return Me.tablevehicles
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property vettreatment() As vettreatmentDataTable
        Get
            Return Me.tablevettreatment
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property weather() As weatherDataTable
        Get
            Return Me.tableweather
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property wgtunits() As wgtunitsDataTable
        Get
            Return Me.tablewgtunits
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property USEMain() As USEMainDataTable
        Get
            Return Me.tableUSEMain
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aggressacts() As aggressactsDataTable
        Get
            Return Me.tableaggressacts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property training() As trainingDataTable
        Get
            Return Me.tabletraining
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PicInfo() As PicInfoDataTable
        Get
            Return Me.tablePicInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Bolo() As BoloDataTable
        Get
            Return Me.tableBolo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BoloVeh() As BoloVehDataTable
        Get
            Return Me.tableBoloVeh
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
        Dim cln As WELDEFENDataSet = CType(MyBase.Clone, WELDEFENDataSet)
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

End Class
