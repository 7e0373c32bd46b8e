Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageReportDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DsTngReport.UsageReportDataDataTable = CType(MyBase.Clone,DsTngReport.UsageReportDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return CType(New DsTngReport.UsageReportDataDataTable,Global.System.Data.DataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUSE_ID = MyBase.Columns("USE_ID")
            Me.columnUSE_AgyNum = MyBase.Columns("USE_AgyNum")
            Me.columnUSE_Date = MyBase.Columns("USE_Date")
            Me.columnUSE_LocAddress = MyBase.Columns("USE_LocAddress")
            Me.columnUSE_LocCity = MyBase.Columns("USE_LocCity")
            Me.columnUSE_District = MyBase.Columns("USE_District")
            Me.columnUSE_Type = MyBase.Columns("USE_Type")
            Me.columnUSE_DepartTime = MyBase.Columns("USE_DepartTime")
            Me.columnUSE_ArriveTime = MyBase.Columns("USE_ArriveTime")
            Me.columnUSE_ClearTime = MyBase.Columns("USE_ClearTime")
            Me.columnUSE_TotTime = MyBase.Columns("USE_TotTime")
            Me.columnUSE_ReqOfficer = MyBase.Columns("USE_ReqOfficer")
            Me.columnUSE_ReqAgy = MyBase.Columns("USE_ReqAgy")
            Me.columnUSE_ReqFor = MyBase.Columns("USE_ReqFor")
            Me.columnUSE_Handler = MyBase.Columns("USE_Handler")
            Me.columnUSE_K9 = MyBase.Columns("USE_K9")
            Me.columnUSE_Count = MyBase.Columns("USE_Count")
            Me.columnUSE_BegMiles = MyBase.Columns("USE_BegMiles")
            Me.columnUSE_EndMiles = MyBase.Columns("USE_EndMiles")
            Me.columnUSE_TotMiles = MyBase.Columns("USE_TotMiles")
            Me.columnUSE_Team = MyBase.Columns("USE_Team")
            Me.columnUSE_UOF = MyBase.Columns("USE_UOF")
            Me.columnUSE_ReqMethod = MyBase.Columns("USE_ReqMethod")
            Me.columnUSE_Callout = MyBase.Columns("USE_Callout")
            Me.columnUSE_Warrant = MyBase.Columns("USE_Warrant")
            Me.columnUSE_WarrantNum = MyBase.Columns("USE_WarrantNum")
            Me.columnUSE_WarrantByk9 = MyBase.Columns("USE_WarrantByk9")
            Me.columnUSE_DutyStat = MyBase.Columns("USE_DutyStat")
            Me.columnUSE_GroundCond = MyBase.Columns("USE_GroundCond")
            Me.columnUSE_Weather1 = MyBase.Columns("USE_Weather1")
            Me.columnUSE_Weather2 = MyBase.Columns("USE_Weather2")
            Me.columnUSE_Temp = MyBase.Columns("USE_Temp")
            Me.columnUSE_Wind = MyBase.Columns("USE_Wind")
            Me.columnUSE_Arrests = MyBase.Columns("USE_Arrests")
            Me.columnUSE_NumArrests = MyBase.Columns("USE_NumArrests")
            Me.columnUSE_CompTime = MyBase.Columns("USE_CompTime")
            Me.columnUSE_UnCompTime = MyBase.Columns("USE_UnCompTime")
            Me.columnUSE_Narrative = MyBase.Columns("USE_Narrative")
            Me.columnUseAct_ID = MyBase.Columns("UseAct_ID")
            Me.columnExpr1 = MyBase.Columns("Expr1")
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
            Me.columnSUS_ID = MyBase.Columns("SUS_ID")
            Me.columnSUS_Last = MyBase.Columns("SUS_Last")
            Me.columnSUS_First = MyBase.Columns("SUS_First")
            Me.columnSUS_Middle = MyBase.Columns("SUS_Middle")
            Me.columnSUS_DOB = MyBase.Columns("SUS_DOB")
            Me.columnSUS_SSN = MyBase.Columns("SUS_SSN")
            Me.columnSUS_HGT = MyBase.Columns("SUS_HGT")
            Me.columnSUS_WGT = MyBase.Columns("SUS_WGT")
            Me.columnSUS_Address = MyBase.Columns("SUS_Address")
            Me.columnSUS_JailedAt = MyBase.Columns("SUS_JailedAt")
            Me.columnSUS_City = MyBase.Columns("SUS_City")
            Me.columnSUS_State = MyBase.Columns("SUS_State")
            Me.columnSUS_Zip = MyBase.Columns("SUS_Zip")
            Me.columnSUS_Phone = MyBase.Columns("SUS_Phone")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnSUS_Arrested = MyBase.Columns("SUS_Arrested")
            Me.columnSUS_Charges = MyBase.Columns("SUS_Charges")
            Me.columnSUS_DateOfOcc = MyBase.Columns("SUS_DateOfOcc")
            Me.columnSUS_Type = MyBase.Columns("SUS_Type")
            Me.columnVEH_ID = MyBase.Columns("VEH_ID")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnVEH_Owner = MyBase.Columns("VEH_Owner")
            Me.columnVEH_OtherOperator = MyBase.Columns("VEH_OtherOperator")
            Me.columnVEH_LICnum = MyBase.Columns("VEH_LICnum")
            Me.columnVEH_LICstate = MyBase.Columns("VEH_LICstate")
            Me.columnVEH_LICyear = MyBase.Columns("VEH_LICyear")
            Me.columnVEH_LICtype = MyBase.Columns("VEH_LICtype")
            Me.columnVEH_Year = MyBase.Columns("VEH_Year")
            Me.columnVEH_Make = MyBase.Columns("VEH_Make")
            Me.columnVEH_Model = MyBase.Columns("VEH_Model")
            Me.columnVEH_Style = MyBase.Columns("VEH_Style")
            Me.columnVEH_VIN = MyBase.Columns("VEH_VIN")
            Me.columnVEH_Color1 = MyBase.Columns("VEH_Color1")
            Me.columnVEH_Color2 = MyBase.Columns("VEH_Color2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUSE_ID = New Global.System.Data.DataColumn("USE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ID)
            Me.columnUSE_AgyNum = New Global.System.Data.DataColumn("USE_AgyNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_AgyNum)
            Me.columnUSE_Date = New Global.System.Data.DataColumn("USE_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Date)
            Me.columnUSE_LocAddress = New Global.System.Data.DataColumn("USE_LocAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_LocAddress)
            Me.columnUSE_LocCity = New Global.System.Data.DataColumn("USE_LocCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_LocCity)
            Me.columnUSE_District = New Global.System.Data.DataColumn("USE_District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_District)
            Me.columnUSE_Type = New Global.System.Data.DataColumn("USE_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Type)
            Me.columnUSE_DepartTime = New Global.System.Data.DataColumn("USE_DepartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_DepartTime)
            Me.columnUSE_ArriveTime = New Global.System.Data.DataColumn("USE_ArriveTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ArriveTime)
            Me.columnUSE_ClearTime = New Global.System.Data.DataColumn("USE_ClearTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ClearTime)
            Me.columnUSE_TotTime = New Global.System.Data.DataColumn("USE_TotTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_TotTime)
            Me.columnUSE_ReqOfficer = New Global.System.Data.DataColumn("USE_ReqOfficer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqOfficer)
            Me.columnUSE_ReqAgy = New Global.System.Data.DataColumn("USE_ReqAgy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqAgy)
            Me.columnUSE_ReqFor = New Global.System.Data.DataColumn("USE_ReqFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqFor)
            Me.columnUSE_Handler = New Global.System.Data.DataColumn("USE_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Handler)
            Me.columnUSE_K9 = New Global.System.Data.DataColumn("USE_K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_K9)
            Me.columnUSE_Count = New Global.System.Data.DataColumn("USE_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Count)
            Me.columnUSE_BegMiles = New Global.System.Data.DataColumn("USE_BegMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_BegMiles)
            Me.columnUSE_EndMiles = New Global.System.Data.DataColumn("USE_EndMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_EndMiles)
            Me.columnUSE_TotMiles = New Global.System.Data.DataColumn("USE_TotMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_TotMiles)
            Me.columnUSE_Team = New Global.System.Data.DataColumn("USE_Team", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Team)
            Me.columnUSE_UOF = New Global.System.Data.DataColumn("USE_UOF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_UOF)
            Me.columnUSE_ReqMethod = New Global.System.Data.DataColumn("USE_ReqMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqMethod)
            Me.columnUSE_Callout = New Global.System.Data.DataColumn("USE_Callout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Callout)
            Me.columnUSE_Warrant = New Global.System.Data.DataColumn("USE_Warrant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Warrant)
            Me.columnUSE_WarrantNum = New Global.System.Data.DataColumn("USE_WarrantNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_WarrantNum)
            Me.columnUSE_WarrantByk9 = New Global.System.Data.DataColumn("USE_WarrantByk9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_WarrantByk9)
            Me.columnUSE_DutyStat = New Global.System.Data.DataColumn("USE_DutyStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_DutyStat)
            Me.columnUSE_GroundCond = New Global.System.Data.DataColumn("USE_GroundCond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_GroundCond)
            Me.columnUSE_Weather1 = New Global.System.Data.DataColumn("USE_Weather1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Weather1)
            Me.columnUSE_Weather2 = New Global.System.Data.DataColumn("USE_Weather2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Weather2)
            Me.columnUSE_Temp = New Global.System.Data.DataColumn("USE_Temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Temp)
            Me.columnUSE_Wind = New Global.System.Data.DataColumn("USE_Wind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Wind)
            Me.columnUSE_Arrests = New Global.System.Data.DataColumn("USE_Arrests", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Arrests)
            Me.columnUSE_NumArrests = New Global.System.Data.DataColumn("USE_NumArrests", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_NumArrests)
            Me.columnUSE_CompTime = New Global.System.Data.DataColumn("USE_CompTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_CompTime)
            Me.columnUSE_UnCompTime = New Global.System.Data.DataColumn("USE_UnCompTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_UnCompTime)
            Me.columnUSE_Narrative = New Global.System.Data.DataColumn("USE_Narrative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Narrative)
            Me.columnUseAct_ID = New Global.System.Data.DataColumn("UseAct_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_ID)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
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
            Me.columnSUS_ID = New Global.System.Data.DataColumn("SUS_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_ID)
            Me.columnSUS_Last = New Global.System.Data.DataColumn("SUS_Last", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Last)
            Me.columnSUS_First = New Global.System.Data.DataColumn("SUS_First", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_First)
            Me.columnSUS_Middle = New Global.System.Data.DataColumn("SUS_Middle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Middle)
            Me.columnSUS_DOB = New Global.System.Data.DataColumn("SUS_DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_DOB)
            Me.columnSUS_SSN = New Global.System.Data.DataColumn("SUS_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_SSN)
            Me.columnSUS_HGT = New Global.System.Data.DataColumn("SUS_HGT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_HGT)
            Me.columnSUS_WGT = New Global.System.Data.DataColumn("SUS_WGT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_WGT)
            Me.columnSUS_Address = New Global.System.Data.DataColumn("SUS_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Address)
            Me.columnSUS_JailedAt = New Global.System.Data.DataColumn("SUS_JailedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_JailedAt)
            Me.columnSUS_City = New Global.System.Data.DataColumn("SUS_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_City)
            Me.columnSUS_State = New Global.System.Data.DataColumn("SUS_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_State)
            Me.columnSUS_Zip = New Global.System.Data.DataColumn("SUS_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Zip)
            Me.columnSUS_Phone = New Global.System.Data.DataColumn("SUS_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Phone)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnSUS_Arrested = New Global.System.Data.DataColumn("SUS_Arrested", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Arrested)
            Me.columnSUS_Charges = New Global.System.Data.DataColumn("SUS_Charges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Charges)
            Me.columnSUS_DateOfOcc = New Global.System.Data.DataColumn("SUS_DateOfOcc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_DateOfOcc)
            Me.columnSUS_Type = New Global.System.Data.DataColumn("SUS_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUS_Type)
            Me.columnVEH_ID = New Global.System.Data.DataColumn("VEH_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_ID)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnVEH_Owner = New Global.System.Data.DataColumn("VEH_Owner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Owner)
            Me.columnVEH_OtherOperator = New Global.System.Data.DataColumn("VEH_OtherOperator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_OtherOperator)
            Me.columnVEH_LICnum = New Global.System.Data.DataColumn("VEH_LICnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICnum)
            Me.columnVEH_LICstate = New Global.System.Data.DataColumn("VEH_LICstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICstate)
            Me.columnVEH_LICyear = New Global.System.Data.DataColumn("VEH_LICyear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICyear)
            Me.columnVEH_LICtype = New Global.System.Data.DataColumn("VEH_LICtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_LICtype)
            Me.columnVEH_Year = New Global.System.Data.DataColumn("VEH_Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Year)
            Me.columnVEH_Make = New Global.System.Data.DataColumn("VEH_Make", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Make)
            Me.columnVEH_Model = New Global.System.Data.DataColumn("VEH_Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Model)
            Me.columnVEH_Style = New Global.System.Data.DataColumn("VEH_Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Style)
            Me.columnVEH_VIN = New Global.System.Data.DataColumn("VEH_VIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_VIN)
            Me.columnVEH_Color1 = New Global.System.Data.DataColumn("VEH_Color1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Color1)
            Me.columnVEH_Color2 = New Global.System.Data.DataColumn("VEH_Color2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEH_Color2)
            Me.columnUSE_ID.MaxLength = 50
            Me.columnUSE_AgyNum.MaxLength = 25
            Me.columnUSE_LocAddress.MaxLength = 50
            Me.columnUSE_LocCity.MaxLength = 50
            Me.columnUSE_District.MaxLength = 30
            Me.columnUSE_Type.MaxLength = 40
            Me.columnUSE_ReqOfficer.MaxLength = 50
            Me.columnUSE_ReqAgy.MaxLength = 50
            Me.columnUSE_ReqFor.MaxLength = 50
            Me.columnUSE_Handler.MaxLength = 35
            Me.columnUSE_K9.MaxLength = 35
            Me.columnUSE_Team.MaxLength = 50
            Me.columnUSE_UOF.MaxLength = 3
            Me.columnUSE_ReqMethod.MaxLength = 25
            Me.columnUSE_Warrant.MaxLength = 3
            Me.columnUSE_WarrantNum.MaxLength = 25
            Me.columnUSE_DutyStat.MaxLength = 25
            Me.columnUSE_GroundCond.MaxLength = 50
            Me.columnUSE_Weather1.MaxLength = 50
            Me.columnUSE_Weather2.MaxLength = 50
            Me.columnUSE_Temp.MaxLength = 10
            Me.columnUSE_Wind.MaxLength = 8
            Me.columnUSE_Arrests.MaxLength = 3
            Me.columnUSE_Narrative.MaxLength = 536870910
            Me.columnUseAct_ID.MaxLength = 50
            Me.columnExpr1.MaxLength = 50
            Me.columnUseAct_Type.MaxLength = 50
            Me.columnUseAct_Notes.MaxLength = 150
            Me.columnUseAct_WgtUnit.MaxLength = 20
            Me.columnUseAct_JailLoc.MaxLength = 50
            Me.columnUseAct_LocType.MaxLength = 30
            Me.columnUseAct_FindType.MaxLength = 30
            Me.columnUseAct_PropertyNum.MaxLength = 50
            Me.columnSUS_ID.MaxLength = 50
            Me.columnSUS_Last.MaxLength = 35
            Me.columnSUS_First.MaxLength = 35
            Me.columnSUS_Middle.MaxLength = 35
            Me.columnSUS_SSN.MaxLength = 11
            Me.columnSUS_HGT.MaxLength = 8
            Me.columnSUS_WGT.MaxLength = 4
            Me.columnSUS_Address.MaxLength = 50
            Me.columnSUS_JailedAt.MaxLength = 50
            Me.columnSUS_City.MaxLength = 50
            Me.columnSUS_State.MaxLength = 2
            Me.columnSUS_Zip.MaxLength = 10
            Me.columnSUS_Phone.MaxLength = 18
            Me.columnExpr2.MaxLength = 50
            Me.columnSUS_Arrested.MaxLength = 3
            Me.columnSUS_Charges.MaxLength = 50
            Me.columnSUS_Type.MaxLength = 50
            Me.columnVEH_ID.MaxLength = 50
            Me.columnExpr3.MaxLength = 50
            Me.columnVEH_Owner.MaxLength = 25
            Me.columnVEH_OtherOperator.MaxLength = 25
            Me.columnVEH_LICnum.MaxLength = 15
            Me.columnVEH_LICstate.MaxLength = 2
            Me.columnVEH_LICyear.MaxLength = 4
            Me.columnVEH_LICtype.MaxLength = 20
            Me.columnVEH_Year.MaxLength = 4
            Me.columnVEH_Make.MaxLength = 50
            Me.columnVEH_Model.MaxLength = 50
            Me.columnVEH_Style.MaxLength = 20
            Me.columnVEH_VIN.MaxLength = 18
            Me.columnVEH_Color1.MaxLength = 10
            Me.columnVEH_Color2.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUsageReportDataRow() As UsageReportDataRow
            Return CType(Me.NewRow,UsageReportDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsageReportDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsageReportDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UsageReportDataRowChanged(Me, New UsageReportDataRowChangeEvent(CType(e.Row,UsageReportDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UsageReportDataRowChanging(Me, New UsageReportDataRowChangeEvent(CType(e.Row,UsageReportDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UsageReportDataRowDeleted(Me, New UsageReportDataRowChangeEvent(CType(e.Row,UsageReportDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UsageReportDataRowDeleting(Me, New UsageReportDataRowChangeEvent(CType(e.Row,UsageReportDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUsageReportDataRow(ByVal row As UsageReportDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
