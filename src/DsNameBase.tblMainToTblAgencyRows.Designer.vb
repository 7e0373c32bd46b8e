Option Strict Off
Option Explicit On

Partial Public Class DsNameBase
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_HgtNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_HgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_HgtNull()
            Me(Me.tabletblMain.Main_HgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_WgtNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_WgtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_WgtNull()
            Me(Me.tabletblMain.Main_WgtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_EyeColorNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_EyeColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_EyeColorNull()
            Me(Me.tabletblMain.Main_EyeColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_HairColorNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_HairColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_HairColorNull()
            Me(Me.tabletblMain.Main_HairColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_HairLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_HairLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_HairLengthNull()
            Me(Me.tabletblMain.Main_HairLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_FacialHairNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_FacialHairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_FacialHairNull()
            Me(Me.tabletblMain.Main_FacialHairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_TeethNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_TeethColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_TeethNull()
            Me(Me.tabletblMain.Main_TeethColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_BuildNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_BuildColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_BuildNull()
            Me(Me.tabletblMain.Main_BuildColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_SkinNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_SkinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_SkinNull()
            Me(Me.tabletblMain.Main_SkinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_ComplexionNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_ComplexionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_ComplexionNull()
            Me(Me.tabletblMain.Main_ComplexionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_NewNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_NewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_NewNull()
            Me(Me.tabletblMain.Main_NewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_DeceasedNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_DeceasedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_DeceasedNull()
            Me(Me.tabletblMain.Main_DeceasedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_SurnameNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_SurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_SurnameNull()
            Me(Me.tabletblMain.Main_SurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAddressRows() As AddressRow()
            If (Me.Table.ChildRelations("tblMainAddress") Is Nothing) Then
                Return New AddressRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMainAddress")),AddressRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployersRows() As EmployersRow()
            If (Me.Table.ChildRelations("tblMainEmployers") Is Nothing) Then
                Return New EmployersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMainEmployers")),EmployersRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPhoneRows() As PhoneRow()
            If (Me.Table.ChildRelations("tblMainPhone") Is Nothing) Then
                Return New PhoneRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMainPhone")),PhoneRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblAliasRows() As tblAliasRow()
            If (Me.Table.ChildRelations("tblMaintblAlias") Is Nothing) Then
                Return New tblAliasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMaintblAlias")),tblAliasRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblFlagsRows() As tblFlagsRow()
            If (Me.Table.ChildRelations("tblMaintblFlags") Is Nothing) Then
                Return New tblFlagsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMaintblFlags")),tblFlagsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblVarNumsRows() As tblVarNumsRow()
            If (Me.Table.ChildRelations("tblMaintblVarNums") Is Nothing) Then
                Return New tblVarNumsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMaintblVarNums")),tblVarNumsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployersRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployers As EmployersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployers = CType(Me.Table,EmployersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_ID() As String
            Get
                Return CType(Me(Me.tableEmployers.Employer_IDColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.Employer_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Employer_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer_Name' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Employer_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Employer_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer_Address' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Employer_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Employer_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer_City' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Employer_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Employer_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer_State' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Employer_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Employer_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer_Zip' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Employer_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Employer_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer_Phone' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Employer_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Employer_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer_Type' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Employer_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.Main_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_ID' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.Main_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainRow() As tblMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMainEmployers")),tblMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMainEmployers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployer_NameNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Employer_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployer_NameNull()
            Me(Me.tableEmployers.Employer_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployer_AddressNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Employer_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployer_AddressNull()
            Me(Me.tableEmployers.Employer_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployer_CityNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Employer_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployer_CityNull()
            Me(Me.tableEmployers.Employer_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployer_StateNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Employer_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployer_StateNull()
            Me(Me.tableEmployers.Employer_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployer_ZipNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Employer_ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployer_ZipNull()
            Me(Me.tableEmployers.Employer_ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployer_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Employer_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployer_PhoneNull()
            Me(Me.tableEmployers.Employer_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployer_TypeNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Employer_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployer_TypeNull()
            Me(Me.tableEmployers.Employer_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_IDNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.Main_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_IDNull()
            Me(Me.tableEmployers.Main_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PhoneRow
        Inherits Global.System.Data.DataRow
        
        Private tablePhone As PhoneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePhone = CType(Me.Table,PhoneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone_Id() As String
            Get
                Return CType(Me(Me.tablePhone.Phone_IdColumn),String)
            End Get
            Set
                Me(Me.tablePhone.Phone_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhone.Phone_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone_Number' in table 'Phone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhone.Phone_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone_ListType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhone.Phone_ListTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone_ListType' in table 'Phone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhone.Phone_ListTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePhone.Phone_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone_Stamp' in table 'Phone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhone.Phone_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhone.Main_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Id' in table 'Phone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhone.Main_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainRow() As tblMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMainPhone")),tblMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMainPhone"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone_NumberNull() As Boolean
            Return Me.IsNull(Me.tablePhone.Phone_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone_NumberNull()
            Me(Me.tablePhone.Phone_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone_ListTypeNull() As Boolean
            Return Me.IsNull(Me.tablePhone.Phone_ListTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone_ListTypeNull()
            Me(Me.tablePhone.Phone_ListTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone_StampNull() As Boolean
            Return Me.IsNull(Me.tablePhone.Phone_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone_StampNull()
            Me(Me.tablePhone.Phone_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_IdNull() As Boolean
            Return Me.IsNull(Me.tablePhone.Main_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_IdNull()
            Me(Me.tablePhone.Main_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblAgencyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAgency As tblAgencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAgency = CType(Me.Table,tblAgencyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_ID' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_AgencyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_AgencyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_AgencyName' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_AgencyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Address1' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_URL' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Email' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Phone' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_FAX' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Administrator() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_AdministratorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Administrator' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_AdministratorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_REG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG1' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_REG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAgency.AGY_REG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG2' in table 'tblAgency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAgency.AGY_REG2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
