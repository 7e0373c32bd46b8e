Namespace WELDEFENDataSetTableAdapters
    
    Partial Public Class USEMainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(18) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     USE_ID, USE_AgyNum, USE_Date, USE_LocAddress, USE_LocCity, USE_District, U"& _ 
                "SE_Type, USE_DepartTime, USE_ArriveTime, USE_ClearTime, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_TotTime, U"& _ 
                "SE_ReqOfficer, USE_ReqAgy, USE_ReqFor, USE_Handler, USE_K9, USE_Count, USE_BegMi"& _ 
                "les, USE_EndMiles, USE_TotMiles, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_UOF, USE_Req"& _ 
                "Method, USE_Callout, USE_Warrant, USE_WarrantNum, USE_WarrantByk9, USE_DutyStat,"& _ 
                " USE_GroundCond, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Weather1, USE_Weather2, USE_Temp, USE_Wind, USE_Arr"& _ 
                "ests, USE_NumArrests, USE_CompTime, USE_UnCompTime, USE_Narrative, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "& _ 
                "                  USE_ActPresent, USE_IsNew, USE_Stamp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OR"& _ 
                "DER BY USE_Date DESC, USE_ArriveTime"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMiles, US"& _ 
                "E_Callout, USE_ClearTime, USE_CompTime, USE_Count, USE_Date, USE_DepartTime, USE"& _ 
                "_District, USE_DutyStat, USE_EndMiles, USE_GroundCond, USE_Handler, USE_ID, USE_"& _ 
                "IsNew, USE_K9, USE_LocAddress, USE_LocCity, USE_Narrative, USE_NumArrests, USE_R"& _ 
                "eqAgy, USE_ReqFor, USE_ReqMethod, USE_ReqOfficer, USE_Stamp, USE_Team, USE_Temp,"& _ 
                " USE_TotMiles, USE_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_"& _ 
                "WarrantByk9, USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind FROM USEMain W"& _ 
                "HERE (USE_Date = ?) AND (USE_Handler = ?) ORDER BY USE_Date DESC, USE_ArriveTime"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMiles, US"& _ 
                "E_Callout, USE_ClearTime, USE_CompTime, USE_Count, USE_Date, USE_DepartTime, USE"& _ 
                "_District, USE_DutyStat, USE_EndMiles, USE_GroundCond, USE_Handler, USE_ID, USE_"& _ 
                "IsNew, USE_K9, USE_LocAddress, USE_LocCity, USE_Narrative, USE_NumArrests, USE_R"& _ 
                "eqAgy, USE_ReqFor, USE_ReqMethod, USE_ReqOfficer, USE_Stamp, USE_Team, USE_Temp,"& _ 
                " USE_TotMiles, USE_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_"& _ 
                "WarrantByk9, USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind FROM USEMain W"& _ 
                "HERE (USE_Type IS NULL) AND (USE_ClearTime IS NULL) AND (USE_Narrative IS NULL) "& _ 
                "AND (USE_ArriveTime IS NULL) AND (USE_AgyNum IS NULL) ORDER BY USE_Date DESC, US"& _ 
                "E_ArriveTime"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (USE_Handler = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (Month(USE_Date) = ?) AND (USE_Handler = ?) AND (Year(USE_Date) = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY U"& _ 
                "SE_Date DESC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (USE_Handler = ?) AND (Year(USE_Date) = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (USE_K9 = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (USE_K9 = ?) AND (Month(USE_Date) = ?) AND (Year(USE_Date) = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY U"& _ 
                "SE_Date DESC"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMiles, US"& _ 
                "E_Callout, USE_ClearTime, USE_CompTime, USE_Count, USE_Date, USE_DepartTime, USE"& _ 
                "_District, USE_DutyStat, USE_EndMiles, USE_GroundCond, USE_Handler, USE_ID, USE_"& _ 
                "IsNew, USE_K9, USE_LocAddress, USE_LocCity, USE_Narrative, USE_NumArrests, USE_R"& _ 
                "eqAgy, USE_ReqFor, USE_ReqMethod, USE_ReqOfficer, USE_Stamp, USE_Team, USE_Temp,"& _ 
                " USE_TotMiles, USE_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_"& _ 
                "WarrantByk9, USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind FROM USEMain W"& _ 
                "HERE (USE_K9 = ?) AND (Year(USE_Date) = ?) ORDER BY USE_Date DESC, USE_ArriveTim"& _ 
                "e"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_K9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMiles, US"& _ 
                "E_Callout, USE_ClearTime, USE_CompTime, USE_Count, USE_Date, USE_DepartTime, USE"& _ 
                "_District, USE_DutyStat, USE_EndMiles, USE_GroundCond, USE_Handler, USE_ID, USE_"& _ 
                "IsNew, USE_K9, USE_LocAddress, USE_LocCity, USE_Narrative, USE_NumArrests, USE_R"& _ 
                "eqAgy, USE_ReqFor, USE_ReqMethod, USE_ReqOfficer, USE_Stamp, USE_Team, USE_Temp,"& _ 
                " USE_TotMiles, USE_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_"& _ 
                "WarrantByk9, USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind FROM USEMain W"& _ 
                "HERE (USE_ID = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (Year(USE_Date) = ?) AND (Month(USE_Date) = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (Year(USE_Date) = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMiles, US"& _ 
                "E_Callout, USE_ClearTime, USE_CompTime, USE_Count, USE_Date, USE_DepartTime, USE"& _ 
                "_District, USE_DutyStat, USE_EndMiles, USE_GroundCond, USE_Handler, USE_ID, USE_"& _ 
                "IsNew, USE_K9, USE_LocAddress, USE_LocCity, USE_Narrative, USE_NumArrests, USE_R"& _ 
                "eqAgy, USE_ReqFor, USE_ReqMethod, USE_ReqOfficer, USE_Stamp, USE_Team, USE_Temp,"& _ 
                " USE_TotMiles, USE_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_"& _ 
                "WarrantByk9, USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind FROM USEMain W"& _ 
                "HERE (USE_Date = ?) ORDER BY USE_Date DESC, USE_ArriveTime"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (USE_Type = ?) AND (USE_Handler = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (Month(USE_Date) = ?) AND (Year(USE_Date) = ?) AND (USE_Type = ?) AND (USE_Ha"& _ 
                "ndler = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (USE_Type = ?) AND (Year(USE_Date) = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Date DESC"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT     USE_ID, USE_AgyNum, USE_Date, USE_LocAddress, USE_LocCity, USE_Di"& _ 
                "strict, USE_Type, USE_DepartTime, USE_ArriveTime, USE_ClearTime, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                "    USE_TotTime, USE_ReqOfficer, USE_ReqAgy, USE_ReqFor, USE_Handler, USE_K9, USE_C"& _ 
                "ount, USE_BegMiles, USE_EndMiles, USE_TotMiles, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE"& _ 
                "_UOF, USE_ReqMethod, USE_Callout, USE_Warrant, USE_WarrantNum, USE_WarrantByk9, "& _ 
                "USE_DutyStat, USE_GroundCond, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Weather1, USE_Weather2, USE_Tem"& _ 
                "p, USE_Wind, USE_Arrests, USE_NumArrests, USE_CompTime, USE_UnCompTime, USE_Narr"& _ 
                "ative, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_ActPresent, USE_IsNew, USE_Stamp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F"& _ 
                "ROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (USE_Type = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER"& _ 
                " BY USE_Date DESC, USE_ArriveTime"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (Month(USE_Date) = ?) AND (Year(USE_Date) = ?) AND (USE_Type = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY"& _ 
                " USE_Date DESC"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT     USE_ActPresent, USE_AgyNum, USE_Arrests, USE_ArriveTime, USE_BegMi"& _ 
                "les, USE_Callout, USE_ClearTime, USE_CompTime, USE_Count, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " USE_Date, USE_DepartTime, USE_District, USE_DutyStat, USE_EndMiles, USE_GroundC"& _ 
                "ond, USE_Handler, USE_ID, USE_IsNew, USE_K9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_LocAddress,"& _ 
                " USE_LocCity, USE_Narrative, USE_NumArrests, USE_ReqAgy, USE_ReqFor, USE_ReqMeth"& _ 
                "od, USE_ReqOfficer, USE_Stamp, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      USE_Team, USE_Temp, USE_TotMiles, US"& _ 
                "E_TotTime, USE_Type, USE_UOF, USE_UnCompTime, USE_Warrant, USE_WarrantByk9, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     USE_WarrantNum, USE_Weather1, USE_Weather2, USE_Wind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         USEMain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHE"& _ 
                "RE     (USE_Type = ?) AND (Year(USE_Date) = ?) AND (USE_Handler = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY USE_Da"& _ 
                "te DESC"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Type", Global.System.Data.OleDb.OleDbType.WChar, 40, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_Handler", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE_Handler", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
    End Class
    
End Namespace
