Option Strict Off
Option Explicit On

Partial Public Class DsNameBase
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblVarNumsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsNameBase = New DsNameBase()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblVarNumsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AddressRow
        Inherits Global.System.Data.DataRow
        
        Private tableAddress As AddressDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAddress = CType(Me.Table,AddressDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_ID() As String
            Get
                Return CType(Me(Me.tableAddress.Address_IDColumn),String)
            End Get
            Set
                Me(Me.tableAddress.Address_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Address1' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Address2' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_City' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_State' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Zip' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Type' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Stamp' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Address_CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address_Country' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Address_CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.Main_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_ID' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.Main_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainRow() As tblMainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMainAddress")),tblMainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMainAddress"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_Address1Null() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_Address1Null()
            Me(Me.tableAddress.Address_Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_Address2Null() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_Address2Null()
            Me(Me.tableAddress.Address_Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_CityNull() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_CityNull()
            Me(Me.tableAddress.Address_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_StateNull() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_StateNull()
            Me(Me.tableAddress.Address_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_ZipNull() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_ZipNull()
            Me(Me.tableAddress.Address_ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_TypeNull() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_TypeNull()
            Me(Me.tableAddress.Address_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_StampNull() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_StampNull()
            Me(Me.tableAddress.Address_StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_CountryNull() As Boolean
            Return Me.IsNull(Me.tableAddress.Address_CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_CountryNull()
            Me(Me.tableAddress.Address_CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_IDNull() As Boolean
            Return Me.IsNull(Me.tableAddress.Main_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_IDNull()
            Me(Me.tableAddress.Main_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblMainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMain As tblMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMain = CType(Me.Table,tblMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_ID() As String
            Get
                Return CType(Me(Me.tabletblMain.Main_IDColumn),String)
            End Get
            Set
                Me(Me.tabletblMain.Main_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_LastName' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_FirstName' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_MiddleName' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_DOB' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_SSN' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Gender' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Race() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_RaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Race' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_RaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Hgt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_HgtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Hgt' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_HgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Wgt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_WgtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Wgt' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_WgtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_EyeColor() As String
            Get
                If Me.IsMain_EyeColorNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblMain.Main_EyeColorColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMain.Main_EyeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_HairColor() As String
            Get
                If Me.IsMain_HairColorNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblMain.Main_HairColorColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMain.Main_HairColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_HairLength() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_HairLengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_HairLength' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_HairLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_FacialHair() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_FacialHairColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_FacialHair' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_FacialHairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Teeth() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_TeethColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Teeth' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_TeethColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Build() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_BuildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Build' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_BuildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Skin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_SkinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Skin' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_SkinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Complexion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_ComplexionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Complexion' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_ComplexionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_New() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_NewColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_New' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_NewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Deceased() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_DeceasedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Deceased' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_DeceasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Main_Surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMain.Main_SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Main_Surname' in table 'tblMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMain.Main_SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_LastNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_LastNameNull()
            Me(Me.tabletblMain.Main_LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_FirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_FirstNameNull()
            Me(Me.tabletblMain.Main_FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_MiddleNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_MiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_MiddleNameNull()
            Me(Me.tabletblMain.Main_MiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_DOBNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_DOBNull()
            Me(Me.tabletblMain.Main_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_SSNNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_SSNNull()
            Me(Me.tabletblMain.Main_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_GenderNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_GenderNull()
            Me(Me.tabletblMain.Main_GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMain_RaceNull() As Boolean
            Return Me.IsNull(Me.tabletblMain.Main_RaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMain_RaceNull()
            Me(Me.tabletblMain.Main_RaceColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
