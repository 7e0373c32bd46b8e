Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class trainingDataTable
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
        
        Private columnTNG_IsNew As Global.System.Data.DataColumn
        
        Private columnTNG_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "training"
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
        Public ReadOnly Property TNG_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TNG_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNG_Stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As trainingRow
            Get
                Return CType(Me.Rows(index),trainingRow)
            End Get
        End Property
        
        Public Event trainingRowChanging As trainingRowChangeEventHandler
        
        Public Event trainingRowChanged As trainingRowChangeEventHandler
        
        Public Event trainingRowDeleting As trainingRowChangeEventHandler
        
        Public Event trainingRowDeleted As trainingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtrainingRow(ByVal row As trainingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtrainingRow( _
                    ByVal TNG_ID As String,  _
                    ByVal TNG_Date As Date,  _
                    ByVal TNG_Start As Date,  _
                    ByVal TNG_Finish As Date,  _
                    ByVal TNG_TotalTime As Decimal,  _
                    ByVal TNG_Handler As String,  _
                    ByVal TNG_K9 As String,  _
                    ByVal TNG_Location As String,  _
                    ByVal TNG_City As String,  _
                    ByVal TNG_District As String,  _
                    ByVal TNG_Summary As String,  _
                    ByVal TNG_HandlerComments As String,  _
                    ByVal TNG_Count As Integer,  _
                    ByVal TNG_TeamType As String,  _
                    ByVal TNG_StartMiles As Integer,  _
                    ByVal TNG_EndMiles As Integer,  _
                    ByVal TNG_TotalMiles As Integer,  _
                    ByVal TNG_GroundCond As String,  _
                    ByVal TNG_Weather1 As String,  _
                    ByVal TNG_Weather2 As String,  _
                    ByVal TNG_Temp As Integer,  _
                    ByVal TNG_WindDir As String,  _
                    ByVal TNG_DutyStat As Integer,  _
                    ByVal TNG_HandlerTraining As Boolean,  _
                    ByVal TNG_Type As String,  _
                    ByVal TNG_TeamID As String,  _
                    ByVal TNG_CompTime As Decimal,  _
                    ByVal TNG_NonComp As Decimal,  _
                    ByVal TNG_ClassName As String,  _
                    ByVal TNG_Classinfo As String,  _
                    ByVal TNG_ClassToResume As Boolean,  _
                    ByVal TNG_AgyNumber As String,  _
                    ByVal TNG_ActPresent As Boolean,  _
                    ByVal TNG_IsNew As Boolean,  _
                    ByVal TNG_Stamp As Date) As trainingRow
            Dim rowtrainingRow As trainingRow = CType(Me.NewRow,trainingRow)
            Dim columnValuesArray() As Object = New Object() {TNG_ID, TNG_Date, TNG_Start, TNG_Finish, TNG_TotalTime, TNG_Handler, TNG_K9, TNG_Location, TNG_City, TNG_District, TNG_Summary, TNG_HandlerComments, TNG_Count, TNG_TeamType, TNG_StartMiles, TNG_EndMiles, TNG_TotalMiles, TNG_GroundCond, TNG_Weather1, TNG_Weather2, TNG_Temp, TNG_WindDir, TNG_DutyStat, TNG_HandlerTraining, TNG_Type, TNG_TeamID, TNG_CompTime, TNG_NonComp, TNG_ClassName, TNG_Classinfo, TNG_ClassToResume, TNG_AgyNumber, TNG_ActPresent, TNG_IsNew, TNG_Stamp}
            rowtrainingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtrainingRow)
            Return rowtrainingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTNG_ID(ByVal TNG_ID As String) As trainingRow
            Return CType(Me.Rows.Find(New Object() {TNG_ID}),trainingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As trainingDataTable = CType(MyBase.Clone,trainingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New trainingDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTNG_ID = MyBase.Columns("TNG_ID")
            Me.columnTNG_Date = MyBase.Columns("TNG_Date")
            Me.columnTNG_Start = MyBase.Columns("TNG_Start")
            Me.columnTNG_Finish = MyBase.Columns("TNG_Finish")
            Me.columnTNG_TotalTime = MyBase.Columns("TNG_TotalTime")
            Me.columnTNG_Handler = MyBase.Columns("TNG_Handler")
            Me.columnTNG_K9 = MyBase.Columns("TNG_K9")
            Me.columnTNG_Location = MyBase.Columns("TNG_Location")
            Me.columnTNG_City = MyBase.Columns("TNG_City")
            Me.columnTNG_District = MyBase.Columns("TNG_District")
            Me.columnTNG_Summary = MyBase.Columns("TNG_Summary")
            Me.columnTNG_HandlerComments = MyBase.Columns("TNG_HandlerComments")
            Me.columnTNG_Count = MyBase.Columns("TNG_Count")
            Me.columnTNG_TeamType = MyBase.Columns("TNG_TeamType")
            Me.columnTNG_StartMiles = MyBase.Columns("TNG_StartMiles")
            Me.columnTNG_EndMiles = MyBase.Columns("TNG_EndMiles")
            Me.columnTNG_TotalMiles = MyBase.Columns("TNG_TotalMiles")
            Me.columnTNG_GroundCond = MyBase.Columns("TNG_GroundCond")
            Me.columnTNG_Weather1 = MyBase.Columns("TNG_Weather1")
            Me.columnTNG_Weather2 = MyBase.Columns("TNG_Weather2")
            Me.columnTNG_Temp = MyBase.Columns("TNG_Temp")
            Me.columnTNG_WindDir = MyBase.Columns("TNG_WindDir")
            Me.columnTNG_DutyStat = MyBase.Columns("TNG_DutyStat")
            Me.columnTNG_HandlerTraining = MyBase.Columns("TNG_HandlerTraining")
            Me.columnTNG_Type = MyBase.Columns("TNG_Type")
            Me.columnTNG_TeamID = MyBase.Columns("TNG_TeamID")
            Me.columnTNG_CompTime = MyBase.Columns("TNG_CompTime")
            Me.columnTNG_NonComp = MyBase.Columns("TNG_NonComp")
            Me.columnTNG_ClassName = MyBase.Columns("TNG_ClassName")
            Me.columnTNG_Classinfo = MyBase.Columns("TNG_Classinfo")
            Me.columnTNG_ClassToResume = MyBase.Columns("TNG_ClassToResume")
            Me.columnTNG_AgyNumber = MyBase.Columns("TNG_AgyNumber")
            Me.columnTNG_ActPresent = MyBase.Columns("TNG_ActPresent")
            Me.columnTNG_IsNew = MyBase.Columns("TNG_IsNew")
            Me.columnTNG_Stamp = MyBase.Columns("TNG_Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTNG_ID = New Global.System.Data.DataColumn("TNG_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_ID)
            Me.columnTNG_Date = New Global.System.Data.DataColumn("TNG_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Date)
            Me.columnTNG_Start = New Global.System.Data.DataColumn("TNG_Start", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Start)
            Me.columnTNG_Finish = New Global.System.Data.DataColumn("TNG_Finish", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Finish)
            Me.columnTNG_TotalTime = New Global.System.Data.DataColumn("TNG_TotalTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_TotalTime)
            Me.columnTNG_Handler = New Global.System.Data.DataColumn("TNG_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Handler)
            Me.columnTNG_K9 = New Global.System.Data.DataColumn("TNG_K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_K9)
            Me.columnTNG_Location = New Global.System.Data.DataColumn("TNG_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Location)
            Me.columnTNG_City = New Global.System.Data.DataColumn("TNG_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_City)
            Me.columnTNG_District = New Global.System.Data.DataColumn("TNG_District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_District)
            Me.columnTNG_Summary = New Global.System.Data.DataColumn("TNG_Summary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Summary)
            Me.columnTNG_HandlerComments = New Global.System.Data.DataColumn("TNG_HandlerComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_HandlerComments)
            Me.columnTNG_Count = New Global.System.Data.DataColumn("TNG_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Count)
            Me.columnTNG_TeamType = New Global.System.Data.DataColumn("TNG_TeamType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_TeamType)
            Me.columnTNG_StartMiles = New Global.System.Data.DataColumn("TNG_StartMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_StartMiles)
            Me.columnTNG_EndMiles = New Global.System.Data.DataColumn("TNG_EndMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_EndMiles)
            Me.columnTNG_TotalMiles = New Global.System.Data.DataColumn("TNG_TotalMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_TotalMiles)
            Me.columnTNG_GroundCond = New Global.System.Data.DataColumn("TNG_GroundCond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_GroundCond)
            Me.columnTNG_Weather1 = New Global.System.Data.DataColumn("TNG_Weather1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Weather1)
            Me.columnTNG_Weather2 = New Global.System.Data.DataColumn("TNG_Weather2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Weather2)
            Me.columnTNG_Temp = New Global.System.Data.DataColumn("TNG_Temp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Temp)
            Me.columnTNG_WindDir = New Global.System.Data.DataColumn("TNG_WindDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_WindDir)
            Me.columnTNG_DutyStat = New Global.System.Data.DataColumn("TNG_DutyStat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_DutyStat)
            Me.columnTNG_HandlerTraining = New Global.System.Data.DataColumn("TNG_HandlerTraining", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_HandlerTraining)
            Me.columnTNG_Type = New Global.System.Data.DataColumn("TNG_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Type)
            Me.columnTNG_TeamID = New Global.System.Data.DataColumn("TNG_TeamID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_TeamID)
            Me.columnTNG_CompTime = New Global.System.Data.DataColumn("TNG_CompTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_CompTime)
            Me.columnTNG_NonComp = New Global.System.Data.DataColumn("TNG_NonComp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_NonComp)
            Me.columnTNG_ClassName = New Global.System.Data.DataColumn("TNG_ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_ClassName)
            Me.columnTNG_Classinfo = New Global.System.Data.DataColumn("TNG_Classinfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Classinfo)
            Me.columnTNG_ClassToResume = New Global.System.Data.DataColumn("TNG_ClassToResume", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_ClassToResume)
            Me.columnTNG_AgyNumber = New Global.System.Data.DataColumn("TNG_AgyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_AgyNumber)
            Me.columnTNG_ActPresent = New Global.System.Data.DataColumn("TNG_ActPresent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_ActPresent)
            Me.columnTNG_IsNew = New Global.System.Data.DataColumn("TNG_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_IsNew)
            Me.columnTNG_Stamp = New Global.System.Data.DataColumn("TNG_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNG_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTNG_ID}, true))
            Me.columnTNG_ID.AllowDBNull = false
            Me.columnTNG_ID.Unique = true
            Me.columnTNG_ID.MaxLength = 50
            Me.columnTNG_Handler.MaxLength = 50
            Me.columnTNG_K9.MaxLength = 35
            Me.columnTNG_Location.MaxLength = 100
            Me.columnTNG_City.MaxLength = 50
            Me.columnTNG_District.MaxLength = 40
            Me.columnTNG_Summary.MaxLength = 536870910
            Me.columnTNG_HandlerComments.MaxLength = 536870910
            Me.columnTNG_TeamType.MaxLength = 25
            Me.columnTNG_GroundCond.MaxLength = 35
            Me.columnTNG_Weather1.MaxLength = 25
            Me.columnTNG_Weather2.MaxLength = 25
            Me.columnTNG_WindDir.MaxLength = 10
            Me.columnTNG_Type.MaxLength = 50
            Me.columnTNG_TeamID.MaxLength = 35
            Me.columnTNG_ClassName.MaxLength = 50
            Me.columnTNG_Classinfo.MaxLength = 536870910
            Me.columnTNG_AgyNumber.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtrainingRow() As trainingRow
            Return CType(Me.NewRow,trainingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New trainingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(trainingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent trainingRowChanged(Me, New trainingRowChangeEvent(CType(e.Row,trainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent trainingRowChanging(Me, New trainingRowChangeEvent(CType(e.Row,trainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent trainingRowDeleted(Me, New trainingRowChangeEvent(CType(e.Row,trainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent trainingRowDeleting(Me, New trainingRowChangeEvent(CType(e.Row,trainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetrainingRow(ByVal row As trainingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
