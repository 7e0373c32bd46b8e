Option Strict Off
Option Explicit On

Namespace WELDEFENDataSetTableAdapters
    
    Partial Public Class USEMainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal USE_AgyNum As String,  _
                    ByVal USE_Date As Global.System.Nullable(Of Date),  _
                    ByVal USE_LocAddress As String,  _
                    ByVal USE_LocCity As String,  _
                    ByVal USE_District As String,  _
                    ByVal USE_Type As String,  _
                    ByVal USE_DepartTime As Global.System.Nullable(Of Date),  _
                    ByVal USE_ArriveTime As Global.System.Nullable(Of Date),  _
                    ByVal USE_ClearTime As Global.System.Nullable(Of Date),  _
                    ByVal USE_TotTime As Global.System.Nullable(Of Decimal),  _
                    ByVal USE_ReqOfficer As String,  _
                    ByVal USE_ReqAgy As String,  _
                    ByVal USE_ReqFor As String,  _
                    ByVal USE_Handler As String,  _
                    ByVal USE_K9 As String,  _
                    ByVal USE_Count As Global.System.Nullable(Of Integer),  _
                    ByVal USE_BegMiles As Global.System.Nullable(Of Integer),  _
                    ByVal USE_EndMiles As Global.System.Nullable(Of Integer),  _
                    ByVal USE_TotMiles As Global.System.Nullable(Of Integer),  _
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
                    ByVal USE_NumArrests As Global.System.Nullable(Of Integer),  _
                    ByVal USE_CompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal USE_UnCompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal USE_Narrative As String,  _
                    ByVal USE_ActPresent As Boolean,  _
                    ByVal USE_IsNew As Boolean,  _
                    ByVal USE_Stamp As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_ID As String,  _
                    ByVal Original_USE_AgyNum As String,  _
                    ByVal Original_USE_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_LocAddress As String,  _
                    ByVal Original_USE_LocCity As String,  _
                    ByVal Original_USE_District As String,  _
                    ByVal Original_USE_Type As String,  _
                    ByVal Original_USE_DepartTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_ArriveTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_ClearTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_USE_TotTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_USE_ReqOfficer As String,  _
                    ByVal Original_USE_ReqAgy As String,  _
                    ByVal Original_USE_ReqFor As String,  _
                    ByVal Original_USE_Handler As String,  _
                    ByVal Original_USE_K9 As String,  _
                    ByVal Original_USE_Count As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_BegMiles As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_EndMiles As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_TotMiles As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_Team As String,  _
                    ByVal Original_USE_UOF As String,  _
                    ByVal Original_USE_ReqMethod As String,  _
                    ByVal Original_USE_Callout As Boolean,  _
                    ByVal Original_USE_Warrant As String,  _
                    ByVal Original_USE_WarrantNum As String,  _
                    ByVal Original_USE_WarrantByk9 As Boolean,  _
                    ByVal Original_USE_DutyStat As String,  _
                    ByVal Original_USE_GroundCond As String,  _
                    ByVal Original_USE_Weather1 As String,  _
                    ByVal Original_USE_Weather2 As String,  _
                    ByVal Original_USE_Temp As String,  _
                    ByVal Original_USE_Wind As String,  _
                    ByVal Original_USE_Arrests As String,  _
                    ByVal Original_USE_NumArrests As Global.System.Nullable(Of Integer),  _
                    ByVal Original_USE_CompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_USE_UnCompTime As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_USE_ActPresent As Boolean,  _
                    ByVal Original_USE_IsNew As Boolean,  _
                    ByVal Original_USE_Stamp As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_USE_ID, USE_AgyNum, USE_Date, USE_LocAddress, USE_LocCity, USE_District, USE_Type, USE_DepartTime, USE_ArriveTime, USE_ClearTime, USE_TotTime, USE_ReqOfficer, USE_ReqAgy, USE_ReqFor, USE_Handler, USE_K9, USE_Count, USE_BegMiles, USE_EndMiles, USE_TotMiles, USE_Team, USE_UOF, USE_ReqMethod, USE_Callout, USE_Warrant, USE_WarrantNum, USE_WarrantByk9, USE_DutyStat, USE_GroundCond, USE_Weather1, USE_Weather2, USE_Temp, USE_Wind, USE_Arrests, USE_NumArrests, USE_CompTime, USE_UnCompTime, USE_Narrative, USE_ActPresent, USE_IsNew, USE_Stamp, Original_USE_ID, Original_USE_AgyNum, Original_USE_Date, Original_USE_LocAddress, Original_USE_LocCity, Original_USE_District, Original_USE_Type, Original_USE_DepartTime, Original_USE_ArriveTime, Original_USE_ClearTime, Original_USE_TotTime, Original_USE_ReqOfficer, Original_USE_ReqAgy, Original_USE_ReqFor, Original_USE_Handler, Original_USE_K9, Original_USE_Count, Original_USE_BegMiles, Original_USE_EndMiles, Original_USE_TotMiles, Original_USE_Team, Original_USE_UOF, Original_USE_ReqMethod, Original_USE_Callout, Original_USE_Warrant, Original_USE_WarrantNum, Original_USE_WarrantByk9, Original_USE_DutyStat, Original_USE_GroundCond, Original_USE_Weather1, Original_USE_Weather2, Original_USE_Temp, Original_USE_Wind, Original_USE_Arrests, Original_USE_NumArrests, Original_USE_CompTime, Original_USE_UnCompTime, Original_USE_ActPresent, Original_USE_IsNew, Original_USE_Stamp)
        End Function
    End Class
    
End Namespace
