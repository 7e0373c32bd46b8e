Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
        Me.tableaccountnames = CType(MyBase.Tables("accountnames"),accountnamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaccountnames) Is Nothing) Then
                Me.tableaccountnames.InitVars
            End If
        End If
        Me.tableactivitycodes = CType(MyBase.Tables("activitycodes"),activitycodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableactivitycodes) Is Nothing) Then
                Me.tableactivitycodes.InitVars
            End If
        End If
        Me.tableAgencyInfo = CType(MyBase.Tables("AgencyInfo"),AgencyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgencyInfo) Is Nothing) Then
                Me.tableAgencyInfo.InitVars
            End If
        End If
        Me.tableaidtypes = CType(MyBase.Tables("aidtypes"),aidtypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaidtypes) Is Nothing) Then
                Me.tableaidtypes.InitVars
            End If
        End If
        Me.tablecerts = CType(MyBase.Tables("certs"),certsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecerts) Is Nothing) Then
                Me.tablecerts.InitVars
            End If
        End If
        Me.tablecerttypes = CType(MyBase.Tables("certtypes"),certtypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecerttypes) Is Nothing) Then
                Me.tablecerttypes.InitVars
            End If
        End If
        Me.tableContactkeyword = CType(MyBase.Tables("Contactkeyword"),ContactkeywordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContactkeyword) Is Nothing) Then
                Me.tableContactkeyword.InitVars
            End If
        End If
        Me.tablecontacts = CType(MyBase.Tables("contacts"),contactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontacts) Is Nothing) Then
                Me.tablecontacts.InitVars
            End If
        End If
        Me.tabledistricts = CType(MyBase.Tables("districts"),districtsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledistricts) Is Nothing) Then
                Me.tabledistricts.InitVars
            End If
        End If
        Me.tablegroundcond = CType(MyBase.Tables("groundcond"),groundcondDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegroundcond) Is Nothing) Then
                Me.tablegroundcond.InitVars
            End If
        End If
        Me.tablehandlerinfo = CType(MyBase.Tables("handlerinfo"),handlerinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehandlerinfo) Is Nothing) Then
                Me.tablehandlerinfo.InitVars
            End If
        End If
        Me.tablehideloc = CType(MyBase.Tables("hideloc"),hidelocDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehideloc) Is Nothing) Then
                Me.tablehideloc.InitVars
            End If
        End If
        Me.tablek9info = CType(MyBase.Tables("k9info"),k9infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablek9info) Is Nothing) Then
                Me.tablek9info.InitVars
            End If
        End If
        Me.tableresumeentries = CType(MyBase.Tables("resumeentries"),resumeentriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresumeentries) Is Nothing) Then
                Me.tableresumeentries.InitVars
            End If
        End If
        Me.tablesessiontype = CType(MyBase.Tables("sessiontype"),sessiontypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesessiontype) Is Nothing) Then
                Me.tablesessiontype.InitVars
            End If
        End If
        Me.tablestatetable = CType(MyBase.Tables("statetable"),statetableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestatetable) Is Nothing) Then
                Me.tablestatetable.InitVars
            End If
        End If
        Me.tablesuspects = CType(MyBase.Tables("suspects"),suspectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesuspects) Is Nothing) Then
                Me.tablesuspects.InitVars
            End If
        End If
        Me.tableteamtypes = CType(MyBase.Tables("teamtypes"),teamtypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableteamtypes) Is Nothing) Then
                Me.tableteamtypes.InitVars
            End If
        End If
        Me.tabletrainingacts = CType(MyBase.Tables("trainingacts"),trainingactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrainingacts) Is Nothing) Then
                Me.tabletrainingacts.InitVars
            End If
        End If
        Me.tabletrainingaids = CType(MyBase.Tables("trainingaids"),trainingaidsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrainingaids) Is Nothing) Then
                Me.tabletrainingaids.InitVars
            End If
        End If
        Me.tabletrainingtypes = CType(MyBase.Tables("trainingtypes"),trainingtypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrainingtypes) Is Nothing) Then
                Me.tabletrainingtypes.InitVars
            End If
        End If
        Me.tabletrainsched = CType(MyBase.Tables("trainsched"),trainschedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrainsched) Is Nothing) Then
                Me.tabletrainsched.InitVars
            End If
        End If
        Me.tabletreatmenttypes = CType(MyBase.Tables("treatmenttypes"),treatmenttypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletreatmenttypes) Is Nothing) Then
                Me.tabletreatmenttypes.InitVars
            End If
        End If
        Me.tableUnittable = CType(MyBase.Tables("Unittable"),UnittableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnittable) Is Nothing) Then
                Me.tableUnittable.InitVars
            End If
        End If
        Me.tableUOF = CType(MyBase.Tables("UOF"),UOFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUOF) Is Nothing) Then
                Me.tableUOF.InitVars
            End If
        End If
        Me.tableUOFofficers = CType(MyBase.Tables("UOFofficers"),UOFofficersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUOFofficers) Is Nothing) Then
                Me.tableUOFofficers.InitVars
            End If
        End If
        Me.tableusageacts = CType(MyBase.Tables("usageacts"),usageactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusageacts) Is Nothing) Then
                Me.tableusageacts.InitVars
            End If
        End If
        Me.tableusagefindtypes = CType(MyBase.Tables("usagefindtypes"),usagefindtypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusagefindtypes) Is Nothing) Then
                Me.tableusagefindtypes.InitVars
            End If
        End If
        Me.tableusagetypes = CType(MyBase.Tables("usagetypes"),usagetypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusagetypes) Is Nothing) Then
                Me.tableusagetypes.InitVars
            End If
        End If
        Me.tablevehicles = CType(MyBase.Tables("vehicles"),vehiclesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevehicles) Is Nothing) Then
                Me.tablevehicles.InitVars
            End If
        End If
        Me.tablevettreatment = CType(MyBase.Tables("vettreatment"),vettreatmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevettreatment) Is Nothing) Then
                Me.tablevettreatment.InitVars
            End If
        End If
        Me.tableweather = CType(MyBase.Tables("weather"),weatherDataTable)
        If (initTable = true) Then
            If (Not (Me.tableweather) Is Nothing) Then
                Me.tableweather.InitVars
            End If
        End If
        Me.tablewgtunits = CType(MyBase.Tables("wgtunits"),wgtunitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewgtunits) Is Nothing) Then
                Me.tablewgtunits.InitVars
            End If
        End If
        Me.tableUSEMain = CType(MyBase.Tables("USEMain"),USEMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUSEMain) Is Nothing) Then
                Me.tableUSEMain.InitVars
            End If
        End If
        Me.tableaggressacts = CType(MyBase.Tables("aggressacts"),aggressactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaggressacts) Is Nothing) Then
                Me.tableaggressacts.InitVars
            End If
        End If
        Me.tabletraining = CType(MyBase.Tables("training"),trainingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletraining) Is Nothing) Then
                Me.tabletraining.InitVars
            End If
        End If
        Me.tablePicInfo = CType(MyBase.Tables("PicInfo"),PicInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePicInfo) Is Nothing) Then
                Me.tablePicInfo.InitVars
            End If
        End If
        Me.tableBolo = CType(MyBase.Tables("Bolo"),BoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBolo) Is Nothing) Then
                Me.tableBolo.InitVars
            End If
        End If
        Me.tableBoloVeh = CType(MyBase.Tables("BoloVeh"),BoloVehDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoloVeh) Is Nothing) Then
                Me.tableBoloVeh.InitVars
            End If
        End If
        Me.relationUOFUOFofficers = Me.Relations("UOFUOFofficers")
        Me.relationusagesuspects = Me.Relations("usagesuspects")
        Me.relationusageusageacts = Me.Relations("usageusageacts")
        Me.relationusagevehicles = Me.Relations("usagevehicles")
        Me.relationtrainingtrainingacts = Me.Relations("trainingtrainingacts")
        Me.relationcerts_certtypes = Me.Relations("certs_certtypes")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "WELDEFENDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WELDEFENDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaccountnames = New accountnamesDataTable()
        MyBase.Tables.Add(Me.tableaccountnames)
        Me.tableactivitycodes = New activitycodesDataTable()
        MyBase.Tables.Add(Me.tableactivitycodes)
        Me.tableAgencyInfo = New AgencyInfoDataTable()
        MyBase.Tables.Add(Me.tableAgencyInfo)
        Me.tableaidtypes = New aidtypesDataTable()
        MyBase.Tables.Add(Me.tableaidtypes)
        Me.tablecerts = New certsDataTable()
        MyBase.Tables.Add(Me.tablecerts)
        Me.tablecerttypes = New certtypesDataTable()
        MyBase.Tables.Add(Me.tablecerttypes)
        Me.tableContactkeyword = New ContactkeywordDataTable()
        MyBase.Tables.Add(Me.tableContactkeyword)
        Me.tablecontacts = New contactsDataTable()
        MyBase.Tables.Add(Me.tablecontacts)
        Me.tabledistricts = New districtsDataTable()
        MyBase.Tables.Add(Me.tabledistricts)
        Me.tablegroundcond = New groundcondDataTable()
        MyBase.Tables.Add(Me.tablegroundcond)
        Me.tablehandlerinfo = New handlerinfoDataTable()
        MyBase.Tables.Add(Me.tablehandlerinfo)
        Me.tablehideloc = New hidelocDataTable()
        MyBase.Tables.Add(Me.tablehideloc)
        Me.tablek9info = New k9infoDataTable()
        MyBase.Tables.Add(Me.tablek9info)
        Me.tableresumeentries = New resumeentriesDataTable()
        MyBase.Tables.Add(Me.tableresumeentries)
        Me.tablesessiontype = New sessiontypeDataTable()
        MyBase.Tables.Add(Me.tablesessiontype)
        Me.tablestatetable = New statetableDataTable()
        MyBase.Tables.Add(Me.tablestatetable)
        Me.tablesuspects = New suspectsDataTable()
        MyBase.Tables.Add(Me.tablesuspects)
        Me.tableteamtypes = New teamtypesDataTable()
        MyBase.Tables.Add(Me.tableteamtypes)
        Me.tabletrainingacts = New trainingactsDataTable()
        MyBase.Tables.Add(Me.tabletrainingacts)
        Me.tabletrainingaids = New trainingaidsDataTable()
        MyBase.Tables.Add(Me.tabletrainingaids)
        Me.tabletrainingtypes = New trainingtypesDataTable()
        MyBase.Tables.Add(Me.tabletrainingtypes)
        Me.tabletrainsched = New trainschedDataTable()
        MyBase.Tables.Add(Me.tabletrainsched)
        Me.tabletreatmenttypes = New treatmenttypesDataTable()
        MyBase.Tables.Add(Me.tabletreatmenttypes)
        Me.tableUnittable = New UnittableDataTable()
        MyBase.Tables.Add(Me.tableUnittable)
        Me.tableUOF = New UOFDataTable()
        MyBase.Tables.Add(Me.tableUOF)
        Me.tableUOFofficers = New UOFofficersDataTable()
        MyBase.Tables.Add(Me.tableUOFofficers)
        Me.tableusageacts = New usageactsDataTable()
        MyBase.Tables.Add(Me.tableusageacts)
        Me.tableusagefindtypes = New usagefindtypesDataTable()
        MyBase.Tables.Add(Me.tableusagefindtypes)
        Me.tableusagetypes = New usagetypesDataTable()
        MyBase.Tables.Add(Me.tableusagetypes)
        Me.tablevehicles = New vehiclesDataTable()
        MyBase.Tables.Add(Me.tablevehicles)
        Me.tablevettreatment = New vettreatmentDataTable()
        MyBase.Tables.Add(Me.tablevettreatment)
        Me.tableweather = New weatherDataTable()
        MyBase.Tables.Add(Me.tableweather)
        Me.tablewgtunits = New wgtunitsDataTable()
        MyBase.Tables.Add(Me.tablewgtunits)
        Me.tableUSEMain = New USEMainDataTable()
        MyBase.Tables.Add(Me.tableUSEMain)
        Me.tableaggressacts = New aggressactsDataTable()
        MyBase.Tables.Add(Me.tableaggressacts)
        Me.tabletraining = New trainingDataTable()
        MyBase.Tables.Add(Me.tabletraining)
        Me.tablePicInfo = New PicInfoDataTable()
        MyBase.Tables.Add(Me.tablePicInfo)
        Me.tableBolo = New BoloDataTable()
        MyBase.Tables.Add(Me.tableBolo)
        Me.tableBoloVeh = New BoloVehDataTable()
        MyBase.Tables.Add(Me.tableBoloVeh)
        Me.relationUOFUOFofficers = New Global.System.Data.DataRelation("UOFUOFofficers", New Global.System.Data.DataColumn() {Me.tableUOF.UOF_IDColumn}, New Global.System.Data.DataColumn() {Me.tableUOFofficers.UOF_IDColumn}, false)
        Me.Relations.Add(Me.relationUOFUOFofficers)
        Me.relationusagesuspects = New Global.System.Data.DataRelation("usagesuspects", New Global.System.Data.DataColumn() {Me.tableUSEMain.USE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablesuspects.USE_IDColumn}, false)
        Me.Relations.Add(Me.relationusagesuspects)
        Me.relationusageusageacts = New Global.System.Data.DataRelation("usageusageacts", New Global.System.Data.DataColumn() {Me.tableUSEMain.USE_IDColumn}, New Global.System.Data.DataColumn() {Me.tableusageacts.USE_IDColumn}, false)
        Me.Relations.Add(Me.relationusageusageacts)
        Me.relationusagevehicles = New Global.System.Data.DataRelation("usagevehicles", New Global.System.Data.DataColumn() {Me.tableUSEMain.USE_IDColumn}, New Global.System.Data.DataColumn() {Me.tablevehicles.USE_IDColumn}, false)
        Me.Relations.Add(Me.relationusagevehicles)
        Me.relationtrainingtrainingacts = New Global.System.Data.DataRelation("trainingtrainingacts", New Global.System.Data.DataColumn() {Me.tabletraining.TNG_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletrainingacts.TNG_IDColumn}, false)
        Me.Relations.Add(Me.relationtrainingtrainingacts)
        Me.relationcerts_certtypes = New Global.System.Data.DataRelation("certs_certtypes", New Global.System.Data.DataColumn() {Me.tablecerts.Cert_IDColumn}, New Global.System.Data.DataColumn() {Me.tablecerttypes.Cert_IDColumn}, false)
        Me.Relations.Add(Me.relationcerts_certtypes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeaccountnames() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeactivitycodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAgencyInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeaidtypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecerts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecerttypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContactkeyword() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecontacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedistricts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegroundcond() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializehandlerinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializehideloc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializek9info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeresumeentries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesessiontype() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializestatetable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesuspects() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeteamtypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetrainingacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetrainingaids() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetrainingtypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetrainsched() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetreatmenttypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUnittable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUOF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUOFofficers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeusageacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeusagefindtypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeusagetypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevehicles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevettreatment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeweather() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializewgtunits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUSEMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeaggressacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetraining() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePicInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBolo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBoloVeh() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
