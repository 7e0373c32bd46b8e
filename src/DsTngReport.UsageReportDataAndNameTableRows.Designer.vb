Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageReportDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_OwnerNull()
            Me(Me.tableUsageReportData.VEH_OwnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_OtherOperatorNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_OtherOperatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_OtherOperatorNull()
            Me(Me.tableUsageReportData.VEH_OtherOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICnumNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_LICnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICnumNull()
            Me(Me.tableUsageReportData.VEH_LICnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICstateNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_LICstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICstateNull()
            Me(Me.tableUsageReportData.VEH_LICstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICyearNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_LICyearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICyearNull()
            Me(Me.tableUsageReportData.VEH_LICyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_LICtypeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_LICtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_LICtypeNull()
            Me(Me.tableUsageReportData.VEH_LICtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_YearNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_YearNull()
            Me(Me.tableUsageReportData.VEH_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_MakeNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_MakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_MakeNull()
            Me(Me.tableUsageReportData.VEH_MakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_ModelNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_ModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_ModelNull()
            Me(Me.tableUsageReportData.VEH_ModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_StyleNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_StyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_StyleNull()
            Me(Me.tableUsageReportData.VEH_StyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_VINNull() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_VINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_VINNull()
            Me(Me.tableUsageReportData.VEH_VINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_Color1Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_Color1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_Color1Null()
            Me(Me.tableUsageReportData.VEH_Color1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEH_Color2Null() As Boolean
            Return Me.IsNull(Me.tableUsageReportData.VEH_Color2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEH_Color2Null()
            Me(Me.tableUsageReportData.VEH_Color2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NameTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableNameTable As NameTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNameTable = CType(Me.Table,NameTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_ID' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_LastName' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_FirstName' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_DOB' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Expr1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_SSN' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Gender' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Hgt() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_HgtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Hgt' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_HgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Wgt() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_WgtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Wgt' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_WgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_EyeColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_EyeColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_EyeColor' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_EyeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_HairColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_HairColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_HairColor' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_HairColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_ID' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Address1' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Address2' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_City' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_State' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Zip' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Type' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Stamp' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Address_CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Country' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Address_CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_MiddleName' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Race() As String
            Get
                Try 
                    Return CType(Me(Me.tableNameTable.Main_RaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Race' in table 'NameTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNameTable.Main_RaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_IDNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_IDNull()
            Me(Me.tableNameTable.Main_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_LastNameNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_LastNameNull()
            Me(Me.tableNameTable.Main_LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_FirstNameNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_FirstNameNull()
            Me(Me.tableNameTable.Main_FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_DOBNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_DOBNull()
            Me(Me.tableNameTable.Main_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableNameTable.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableNameTable.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_SSNNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_SSNNull()
            Me(Me.tableNameTable.Main_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_GenderNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_GenderNull()
            Me(Me.tableNameTable.Main_GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_HgtNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_HgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_HgtNull()
            Me(Me.tableNameTable.Main_HgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_WgtNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_WgtNull()
            Me(Me.tableNameTable.Main_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_EyeColorNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_EyeColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_EyeColorNull()
            Me(Me.tableNameTable.Main_EyeColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_HairColorNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_HairColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_HairColorNull()
            Me(Me.tableNameTable.Main_HairColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_IDNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_IDNull()
            Me(Me.tableNameTable.Address_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_Address1Null() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_Address1Null()
            Me(Me.tableNameTable.Address_Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_Address2Null() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_Address2Null()
            Me(Me.tableNameTable.Address_Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_CityNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_CityNull()
            Me(Me.tableNameTable.Address_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_StateNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_StateNull()
            Me(Me.tableNameTable.Address_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_ZipNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_ZipNull()
            Me(Me.tableNameTable.Address_ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_TypeNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_TypeNull()
            Me(Me.tableNameTable.Address_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_StampNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_StampNull()
            Me(Me.tableNameTable.Address_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_CountryNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Address_CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_CountryNull()
            Me(Me.tableNameTable.Address_CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableNameTable.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr2Null()
            Me(Me.tableNameTable.Expr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_MiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_MiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_MiddleNameNull()
            Me(Me.tableNameTable.Main_MiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_RaceNull() As Boolean
            Return Me.IsNull(Me.tableNameTable.Main_RaceColumn)
        End Function
        
    End Class
    
End Class
