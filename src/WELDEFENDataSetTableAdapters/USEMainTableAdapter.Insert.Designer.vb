Namespace WELDEFENDataSetTableAdapters
    
    Partial Public Class USEMainTableAdapter
        Inherits System.ComponentModel.Component
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert(ByVal USE_ID As String, ByVal USE_AgyNum As String, ByVal USE_Date As System.Nullable(Of Date), ByVal USE_LocAddress As String, ByVal USE_LocCity As String, ByVal USE_District As String, ByVal USE_Type As String, ByVal USE_DepartTime As System.Nullable(Of Date), ByVal USE_ArriveTime As System.Nullable(Of Date), ByVal USE_ClearTime As System.Nullable(Of Date), ByVal USE_TotTime As System.Nullable(Of Decimal), ByVal USE_ReqOfficer As String, ByVal USE_ReqAgy As String, ByVal USE_ReqFor As String, ByVal USE_Handler As String, ByVal USE_K9 As String, ByVal USE_Count As System.Nullable(Of Integer), ByVal USE_BegMiles As System.Nullable(Of Integer), ByVal USE_EndMiles As System.Nullable(Of Integer), ByVal USE_TotMiles As System.Nullable(Of Integer), ByVal USE_Team As String, ByVal USE_UOF As String, ByVal USE_ReqMethod As String, ByVal USE_Callout As Boolean, ByVal USE_Warrant As String, ByVal USE_WarrantNum As String, ByVal USE_WarrantByk9 As Boolean, ByVal USE_DutyStat As String, ByVal USE_GroundCond As String, ByVal USE_Weather1 As String, ByVal USE_Weather2 As String, ByVal USE_Temp As String, ByVal USE_Wind As String, ByVal USE_Arrests As String, ByVal USE_NumArrests As System.Nullable(Of Integer), ByVal USE_CompTime As System.Nullable(Of Decimal), ByVal USE_UnCompTime As System.Nullable(Of Decimal), ByVal USE_Narrative As String, ByVal USE_ActPresent As Boolean, ByVal USE_IsNew As Boolean, ByVal USE_Stamp As System.Nullable(Of Date)) As Integer
            If (USE_ID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(USE_ID,String)
            End If
            If (USE_AgyNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(USE_AgyNum,String)
            End If
            If (USE_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(USE_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (USE_LocAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(USE_LocAddress,String)
            End If
            If (USE_LocCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(USE_LocCity,String)
            End If
            If (USE_District Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(USE_District,String)
            End If
            If (USE_Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(USE_Type,String)
            End If
            If (USE_DepartTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(USE_DepartTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (USE_ArriveTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(USE_ArriveTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (USE_ClearTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(USE_ClearTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (USE_TotTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(USE_TotTime.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (USE_ReqOfficer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(USE_ReqOfficer,String)
            End If
            If (USE_ReqAgy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(USE_ReqAgy,String)
            End If
            If (USE_ReqFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(USE_ReqFor,String)
            End If
            If (USE_Handler Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(USE_Handler,String)
            End If
            If (USE_K9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(USE_K9,String)
            End If
            If (USE_Count.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(USE_Count.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (USE_BegMiles.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(USE_BegMiles.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (USE_EndMiles.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(USE_EndMiles.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (USE_TotMiles.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(USE_TotMiles.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (USE_Team Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(USE_Team,String)
            End If
            If (USE_UOF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(USE_UOF,String)
            End If
            If (USE_ReqMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(USE_ReqMethod,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(USE_Callout,Boolean)
            If (USE_Warrant Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(USE_Warrant,String)
            End If
            If (USE_WarrantNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(USE_WarrantNum,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(USE_WarrantByk9,Boolean)
            If (USE_DutyStat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(USE_DutyStat,String)
            End If
            If (USE_GroundCond Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(USE_GroundCond,String)
            End If
            If (USE_Weather1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(USE_Weather1,String)
            End If
            If (USE_Weather2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(USE_Weather2,String)
            End If
            If (USE_Temp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(USE_Temp,String)
            End If
            If (USE_Wind Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(USE_Wind,String)
            End If
            If (USE_Arrests Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(USE_Arrests,String)
            End If
            If (USE_NumArrests.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(USE_NumArrests.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (USE_CompTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(USE_CompTime.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (USE_UnCompTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(USE_UnCompTime.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (USE_Narrative Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(USE_Narrative,String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(USE_ActPresent,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(USE_IsNew,Boolean)
            If (USE_Stamp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(USE_Stamp.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
