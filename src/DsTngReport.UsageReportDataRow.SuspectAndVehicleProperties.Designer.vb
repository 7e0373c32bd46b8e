Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageReportDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_JailLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_JailLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_JailLoc' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_JailLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_LocType() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_LocTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_LocType' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_LocTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_FindType() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_FindTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_FindType' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_FindTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_PropertyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_PropertyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_PropertyNum' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_PropertyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_Amount' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseAct_ProperRelease() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.UseAct_ProperReleaseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseAct_ProperRelease' in table 'UsageReportData' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.UseAct_ProperReleaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_ID' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Last() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_LastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Last' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_LastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_First() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_FirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_First' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_FirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Middle() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_MiddleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Middle' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_MiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_DOB' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_SSN' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_HGT() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_HGTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_HGT' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_HGTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_WGT() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_WGTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_WGT' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_WGTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Address' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_JailedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_JailedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_JailedAt' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_JailedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_City' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_State' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Zip' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Phone' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Arrested() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_ArrestedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Arrested' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_ArrestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Charges() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_ChargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Charges' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_ChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_DateOfOcc() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_DateOfOccColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_DateOfOcc' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_DateOfOccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUS_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.SUS_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUS_Type' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.SUS_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_ID' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.Expr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Owner() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_OwnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Owner' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_OwnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_OtherOperator() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_OtherOperatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_OtherOperator' in table 'UsageReportData' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_OtherOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_LICnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICnum' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_LICnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_LICstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICstate' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_LICstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICyear() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_LICyearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICyear' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_LICyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_LICtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_LICtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_LICtype' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_LICtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Year' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Make() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_MakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Make' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_MakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Model' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Style() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_StyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Style' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_StyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_VIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_VINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_VIN' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_VINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Color1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_Color1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Color1' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_Color1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEH_Color2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsageReportData.VEH_Color2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEH_Color2' in table 'UsageReportData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsageReportData.VEH_Color2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_IDNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_IDNull()
            Me(Me.tableUsageReportData.USE_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_AgyNumNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_AgyNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_AgyNumNull()
            Me(Me.tableUsageReportData.USE_AgyNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DateNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DateNull()
            Me(Me.tableUsageReportData.USE_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_LocAddressNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_LocAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_LocAddressNull()
            Me(Me.tableUsageReportData.USE_LocAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_LocCityNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_LocCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_LocCityNull()
            Me(Me.tableUsageReportData.USE_LocCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_DistrictNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_DistrictNull()
            Me(Me.tableUsageReportData.USE_DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_TypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.USE_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_TypeNull()
            Me(Me.tableUsageReportData.USE_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
