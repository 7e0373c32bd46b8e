Namespace WELDEFENDataSetTableAdapters
    
    Partial Public Class trainingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(18) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT TNG_ID, TNG_Date, TNG_Start, TNG_Finish, TNG_TotalTime, TNG_Handler, TNG_K9" & _
                ", TNG_Location, TNG_City, TNG_District, TNG_Summary, TNG_HandlerComments, TNG_Co" & _
                "unt, TNG_TeamType, TNG_StartMiles, TNG_EndMiles, TNG_TotalMiles, TNG_GroundCond," & _
                " TNG_Weather1, TNG_Weather2, TNG_Temp, TNG_WindDir, TNG_DutyStat, TNG_HandlerTrai" & _
                "ning, TNG_Type, TNG_TeamID, TNG_CompTime, TNG_NonComp, TNG_ClassName, TNG_Classin" & _
                "fo, TNG_ClassToResume, TNG_AgyNumber, TNG_ActPresent, TNG_IsNew, TNG_Stamp FROM " & _
                "training"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_Date = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_Date = ?) AND (TNG_Handler = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_Start IS NULL) AND (TNG_Finish IS NULL) AND (TNG_Location IS" & _
                " NULL) AND (TNG_Type IS NULL) AND (TNG_Summary IS NULL)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_Handler = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_Handler = ?) AND (Month(TNG_Date) = ?) AND (Year(TNG_Date) " & _
                "= ?)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Start, T" & _
                "NG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_TotalMiles, " & _
                "TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM training W" & _
                "HERE (TNG_Handler = ?) AND (Year(TNG_Date) = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_K9 = ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_K9 = ?) AND (Month(TNG_Date) = ?) AND (Year(TNG_Date) = ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_K9 = ?) AND (Year(TNG_Date) = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (Month(TNG_Date) = ?) AND (Year(TNG_Date) = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_ID = ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT     TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToRe" & _
                "sume, TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_District, TNG_DutyStat, TNG_EndMiles, TNG_Finish, T" & _
                "NG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_HandlerTraining, TNG_ID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp" & _
                ", TNG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_Temp, TNG_TotalMiles, TNG_TotalTime, TNG_Type, TNG_" & _
                "Weather1, TNG_Weather2, TNG_WindDir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         training" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (TNG_Type = ?" & _
                ") AND (TNG_Handler = ?)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT     TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToRe" & _
                "sume, TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_District, TNG_DutyStat, TNG_EndMiles, TNG_Finish, T" & _
                "NG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_HandlerTraining, TNG_ID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp" & _
                ", TNG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_Temp, TNG_TotalMiles, TNG_TotalTime, TNG_Type, TNG_" & _
                "Weather1, TNG_Weather2, TNG_WindDir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         training" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (TNG_Type = ?" & _
                ")"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT     TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToRe" & _
                "sume, TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_District, TNG_DutyStat, TNG_EndMiles, TNG_Finish, T" & _
                "NG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_HandlerTraining, TNG_ID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp" & _
                ", TNG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_Temp, TNG_TotalMiles, TNG_TotalTime, TNG_Type, TNG_" & _
                "Weather1, TNG_Weather2, TNG_WindDir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         training" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (TNG_Type = ?" & _
                ") AND (Month(TNG_Date) = ?) AND (Year(TNG_Date) = ?) AND (TNG_Handler = ?)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT     TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToRe" & _
                "sume, TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_District, TNG_DutyStat, TNG_EndMiles, TNG_Finish, T" & _
                "NG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_HandlerTraining, TNG_ID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp" & _
                ", TNG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_Temp, TNG_TotalMiles, TNG_TotalTime, TNG_Type, TNG_" & _
                "Weather1, TNG_Weather2, TNG_WindDir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         training" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (TNG_Type = ?" & _
                ") AND (Month(TNG_Date) = ?) AND (Year(TNG_Date) = ?) "
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT     TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToRe" & _
                "sume, TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_District, TNG_DutyStat, TNG_EndMiles, TNG_Finish, T" & _
                "NG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_HandlerTraining, TNG_ID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp" & _
                ", TNG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      TNG_Temp, TNG_TotalMiles, TNG_TotalTime, TNG_Type, TNG_" & _
                "Weather1, TNG_Weather2, TNG_WindDir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         training" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (TNG_Type = ?" & _
                ") AND (Year(TNG_Date) = ?) AND (TNG_Handler = ?)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Stamp, T" & _
                "NG_Start, TNG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_T" & _
                "otalMiles, TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM" & _
                " training WHERE (TNG_Type = ?) AND (Year(TNG_Date) = ?)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT TNG_ActPresent, TNG_AgyNumber, TNG_City, TNG_ClassName, TNG_ClassToResume, " & _
                "TNG_Classinfo, TNG_CompTime, TNG_Count, TNG_Date, TNG_District, TNG_DutyStat, TN" & _
                "G_EndMiles, TNG_Finish, TNG_GroundCond, TNG_Handler, TNG_HandlerComments, TNG_Han" & _
                "dlerTraining, TNG_ID, TNG_IsNew, TNG_K9, TNG_Location, TNG_NonComp, TNG_Start, T" & _
                "NG_StartMiles, TNG_Summary, TNG_TeamID, TNG_TeamType, TNG_Temp, TNG_TotalMiles, " & _
                "TNG_TotalTime, TNG_Type, TNG_Weather1, TNG_Weather2, TNG_WindDir FROM training W" & _
                "HERE (Year(TNG_Date) = ?)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub
        
    End Class
    
End Namespace
