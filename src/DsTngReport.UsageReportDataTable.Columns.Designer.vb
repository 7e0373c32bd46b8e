Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsageReportDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUSE_ID As Global.System.Data.DataColumn
        
        Private columnUSE_AgyNum As Global.System.Data.DataColumn
        
        Private columnUSE_Date As Global.System.Data.DataColumn
        
        Private columnUSE_LocAddress As Global.System.Data.DataColumn
        
        Private columnUSE_LocCity As Global.System.Data.DataColumn
        
        Private columnUSE_District As Global.System.Data.DataColumn
        
        Private columnUSE_Type As Global.System.Data.DataColumn
        
        Private columnUSE_DepartTime As Global.System.Data.DataColumn
        
        Private columnUSE_ArriveTime As Global.System.Data.DataColumn
        
        Private columnUSE_ClearTime As Global.System.Data.DataColumn
        
        Private columnUSE_TotTime As Global.System.Data.DataColumn
        
        Private columnUSE_ReqOfficer As Global.System.Data.DataColumn
        
        Private columnUSE_ReqAgy As Global.System.Data.DataColumn
        
        Private columnUSE_ReqFor As Global.System.Data.DataColumn
        
        Private columnUSE_Handler As Global.System.Data.DataColumn
        
        Private columnUSE_K9 As Global.System.Data.DataColumn
        
        Private columnUSE_Count As Global.System.Data.DataColumn
        
        Private columnUSE_BegMiles As Global.System.Data.DataColumn
        
        Private columnUSE_EndMiles As Global.System.Data.DataColumn
        
        Private columnUSE_TotMiles As Global.System.Data.DataColumn
        
        Private columnUSE_Team As Global.System.Data.DataColumn
        
        Private columnUSE_UOF As Global.System.Data.DataColumn
        
        Private columnUSE_ReqMethod As Global.System.Data.DataColumn
        
        Private columnUSE_Callout As Global.System.Data.DataColumn
        
        Private columnUSE_Warrant As Global.System.Data.DataColumn
        
        Private columnUSE_WarrantNum As Global.System.Data.DataColumn
        
        Private columnUSE_WarrantByk9 As Global.System.Data.DataColumn
        
        Private columnUSE_DutyStat As Global.System.Data.DataColumn
        
        Private columnUSE_GroundCond As Global.System.Data.DataColumn
        
        Private columnUSE_Weather1 As Global.System.Data.DataColumn
        
        Private columnUSE_Weather2 As Global.System.Data.DataColumn
        
        Private columnUSE_Temp As Global.System.Data.DataColumn
        
        Private columnUSE_Wind As Global.System.Data.DataColumn
        
        Private columnUSE_Arrests As Global.System.Data.DataColumn
        
        Private columnUSE_NumArrests As Global.System.Data.DataColumn
        
        Private columnUSE_CompTime As Global.System.Data.DataColumn
        
        Private columnUSE_UnCompTime As Global.System.Data.DataColumn
        
        Private columnUSE_Narrative As Global.System.Data.DataColumn
        
        Private columnUseAct_ID As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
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
        
        Private columnSUS_ID As Global.System.Data.DataColumn
        
        Private columnSUS_Last As Global.System.Data.DataColumn
        
        Private columnSUS_First As Global.System.Data.DataColumn
        
        Private columnSUS_Middle As Global.System.Data.DataColumn
        
        Private columnSUS_DOB As Global.System.Data.DataColumn
        
        Private columnSUS_SSN As Global.System.Data.DataColumn
        
        Private columnSUS_HGT As Global.System.Data.DataColumn
        
        Private columnSUS_WGT As Global.System.Data.DataColumn
        
        Private columnSUS_Address As Global.System.Data.DataColumn
        
        Private columnSUS_JailedAt As Global.System.Data.DataColumn
        
        Private columnSUS_City As Global.System.Data.DataColumn
        
        Private columnSUS_State As Global.System.Data.DataColumn
        
        Private columnSUS_Zip As Global.System.Data.DataColumn
        
        Private columnSUS_Phone As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnSUS_Arrested As Global.System.Data.DataColumn
        
        Private columnSUS_Charges As Global.System.Data.DataColumn
        
        Private columnSUS_DateOfOcc As Global.System.Data.DataColumn
        
        Private columnSUS_Type As Global.System.Data.DataColumn
        
        Private columnVEH_ID As Global.System.Data.DataColumn
        
        Private columnExpr3 As Global.System.Data.DataColumn
        
        Private columnVEH_Owner As Global.System.Data.DataColumn
        
        Private columnVEH_OtherOperator As Global.System.Data.DataColumn
        
        Private columnVEH_LICnum As Global.System.Data.DataColumn
        
        Private columnVEH_LICstate As Global.System.Data.DataColumn
        
        Private columnVEH_LICyear As Global.System.Data.DataColumn
        
        Private columnVEH_LICtype As Global.System.Data.DataColumn
        
        Private columnVEH_Year As Global.System.Data.DataColumn
        
        Private columnVEH_Make As Global.System.Data.DataColumn
        
        Private columnVEH_Model As Global.System.Data.DataColumn
        
        Private columnVEH_Style As Global.System.Data.DataColumn
        
        Private columnVEH_VIN As Global.System.Data.DataColumn
        
        Private columnVEH_Color1 As Global.System.Data.DataColumn
        
        Private columnVEH_Color2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UsageReportData"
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
        Public ReadOnly Property USE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_AgyNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_AgyNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_LocAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_LocAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_LocCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_LocCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_District
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DepartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_DepartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ArriveTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ArriveTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ClearTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ClearTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TotTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_TotTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqOfficerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqOfficer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqAgyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqAgy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_K9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_K9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_BegMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_BegMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_EndMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_EndMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TotMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_TotMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Team
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_UOFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_UOF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_CalloutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Callout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WarrantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Warrant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WarrantNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_WarrantNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WarrantByk9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_WarrantByk9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DutyStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_DutyStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_GroundCondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_GroundCond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_Weather1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Weather1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_Weather2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Weather2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Wind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ArrestsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Arrests
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_NumArrestsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_NumArrests
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_CompTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_CompTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_UnCompTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_UnCompTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_NarrativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Narrative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseAct_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAct_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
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
        Public ReadOnly Property SUS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_LastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Last
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_FirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_First
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_MiddleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Middle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_DOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_HGTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_HGT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_WGTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_WGT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_JailedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_JailedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_ArrestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Arrested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_ChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Charges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_DateOfOccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_DateOfOcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUS_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUS_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Owner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_OtherOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_OtherOperator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_LICnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_LICstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_LICyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_LICtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_MakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Make
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Model
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_StyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Style
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_VINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_VIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_Color1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Color1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VEH_Color2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Color2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsageReportDataRow
            Get
                Return CType(Me.Rows(index),UsageReportDataRow)
            End Get
        End Property
        
        Public Event UsageReportDataRowChanging As UsageReportDataRowChangeEventHandler
        
        Public Event UsageReportDataRowChanged As UsageReportDataRowChangeEventHandler
        
        Public Event UsageReportDataRowDeleting As UsageReportDataRowChangeEventHandler
        
        Public Event UsageReportDataRowDeleted As UsageReportDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsageReportDataRow(ByVal row As UsageReportDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsageReportDataRow( _
                    ByVal USE_ID As String,  _
                    ByVal USE_AgyNum As String,  _
                    ByVal USE_Date As Date,  _
                    ByVal USE_LocAddress As String,  _
                    ByVal USE_LocCity As String,  _
                    ByVal USE_District As String,  _
                    ByVal USE_Type As String,  _
                    ByVal USE_DepartTime As Date,  _
                    ByVal USE_ArriveTime As Date,  _
                    ByVal USE_ClearTime As Date,  _
                    ByVal USE_TotTime As Decimal,  _
                    ByVal USE_ReqOfficer As String,  _
                    ByVal USE_ReqAgy As String,  _
                    ByVal USE_ReqFor As String,  _
                    ByVal USE_Handler As String,  _
                    ByVal USE_K9 As String,  _
                    ByVal USE_Count As Integer,  _
                    ByVal USE_BegMiles As Integer,  _
                    ByVal USE_EndMiles As Integer,  _
                    ByVal USE_TotMiles As Integer,  _
                    ByVal USE_Team As String,  _
                    ByVal USE_UOF As String,  _
                    ByVal USE_ReqMethod As String,  _
                    ByVal USE_Callout As Boolean,  _
                    ByVal USE_Warrant As String,  _
                    ByVal USE_WarrantNum As String,  _
                    ByVal USE_WarrantByk9 As Boolean,  _
                    ByVal USE_DutyStat As String,  _
                    ByVal USE_GroundCond As String,  _
                    ByVal USE_Weather1 As String,  _
                    ByVal USE_Weather2 As String,  _
                    ByVal USE_Temp As String,  _
                    ByVal USE_Wind As String,  _
                    ByVal USE_Arrests As String,  _
                    ByVal USE_NumArrests As Integer,  _
                    ByVal USE_CompTime As Decimal,  _
                    ByVal USE_UnCompTime As Decimal,  _
                    ByVal USE_Narrative As String,  _
                    ByVal UseAct_ID As String,  _
                    ByVal Expr1 As String,  _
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
                    ByVal SUS_ID As String,  _
                    ByVal SUS_Last As String,  _
                    ByVal SUS_First As String,  _
                    ByVal SUS_Middle As String,  _
                    ByVal SUS_DOB As Date,  _
                    ByVal SUS_SSN As String,  _
                    ByVal SUS_HGT As String,  _
                    ByVal SUS_WGT As String,  _
                    ByVal SUS_Address As String,  _
                    ByVal SUS_JailedAt As String,  _
                    ByVal SUS_City As String,  _
                    ByVal SUS_State As String,  _
                    ByVal SUS_Zip As String,  _
                    ByVal SUS_Phone As String,  _
                    ByVal Expr2 As String,  _
                    ByVal SUS_Arrested As String,  _
                    ByVal SUS_Charges As String,  _
                    ByVal SUS_DateOfOcc As Date,  _
                    ByVal SUS_Type As String,  _
                    ByVal VEH_ID As String,  _
                    ByVal Expr3 As String,  _
                    ByVal VEH_Owner As String,  _
                    ByVal VEH_OtherOperator As String,  _
                    ByVal VEH_LICnum As String,  _
                    ByVal VEH_LICstate As String,  _
                    ByVal VEH_LICyear As String,  _
                    ByVal VEH_LICtype As String,  _
                    ByVal VEH_Year As String,  _
                    ByVal VEH_Make As String,  _
                    ByVal VEH_Model As String,  _
                    ByVal VEH_Style As String,  _
                    ByVal VEH_VIN As String,  _
                    ByVal VEH_Color1 As String,  _
                    ByVal VEH_Color2 As String) As UsageReportDataRow
            Dim rowUsageReportDataRow As UsageReportDataRow = CType(Me.NewRow,UsageReportDataRow)
            Dim columnValuesArray() As Object = New Object() {USE_ID, USE_AgyNum, USE_Date, USE_LocAddress, USE_LocCity, USE_District, USE_Type, USE_DepartTime, USE_ArriveTime, USE_ClearTime, USE_TotTime, USE_ReqOfficer, USE_ReqAgy, USE_ReqFor, USE_Handler, USE_K9, USE_Count, USE_BegMiles, USE_EndMiles, USE_TotMiles, USE_Team, USE_UOF, USE_ReqMethod, USE_Callout, USE_Warrant, USE_WarrantNum, USE_WarrantByk9, USE_DutyStat, USE_GroundCond, USE_Weather1, USE_Weather2, USE_Temp, USE_Wind, USE_Arrests, USE_NumArrests, USE_CompTime, USE_UnCompTime, USE_Narrative, UseAct_ID, Expr1, UseAct_Type, UseAct_Notes, UseAct_Date, UseAct_Count, UseAct_Wgt, UseAct_WgtUnit, UseAct_WgtLbs, UseAct_Value, UseAct_JailLoc, UseAct_LocType, UseAct_FindType, UseAct_PropertyNum, UseAct_Amount, UseAct_ProperRelease, SUS_ID, SUS_Last, SUS_First, SUS_Middle, SUS_DOB, SUS_SSN, SUS_HGT, SUS_WGT, SUS_Address, SUS_JailedAt, SUS_City, SUS_State, SUS_Zip, SUS_Phone, Expr2, SUS_Arrested, SUS_Charges, SUS_DateOfOcc, SUS_Type, VEH_ID, Expr3, VEH_Owner, VEH_OtherOperator, VEH_LICnum, VEH_LICstate, VEH_LICyear, VEH_LICtype, VEH_Year, VEH_Make, VEH_Model, VEH_Style, VEH_VIN, VEH_Color1, VEH_Color2}
            rowUsageReportDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsageReportDataRow)
            Return rowUsageReportDataRow
        End Function
        
    End Class
    
End Class
