Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoloVehDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WELDEFENDataSet = New WELDEFENDataSet()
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
            attribute2.FixedValue = "BoloVehDataTable"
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
    Public Class accountnamesRow
        Inherits Global.System.Data.DataRow
        
        Private tableaccountnames As accountnamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaccountnames = CType(Me.Table,accountnamesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property accountname() As String
            Get
                Return CType(Me(Me.tableaccountnames.accountnameColumn),String)
            End Get
            Set
                Me(Me.tableaccountnames.accountnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pass() As String
            Get
                Try 
                    Return CType(Me(Me.tableaccountnames.passColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pass' in table 'accountnames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaccountnames.passColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property level() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableaccountnames.levelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'level' in table 'accountnames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaccountnames.levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property personsname() As String
            Get
                Try 
                    Return CType(Me(Me.tableaccountnames.personsnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'personsname' in table 'accountnames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaccountnames.personsnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastlog() As Date
            Get
                Try 
                    Return CType(Me(Me.tableaccountnames.lastlogColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastlog' in table 'accountnames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaccountnames.lastlogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k9() As String
            Get
                Try 
                    Return CType(Me(Me.tableaccountnames.k9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k9' in table 'accountnames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaccountnames.k9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property teamtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableaccountnames.teamtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'teamtype' in table 'accountnames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaccountnames.teamtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspassNull() As Boolean
            Return Me.IsNull(Me.tableaccountnames.passColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpassNull()
            Me(Me.tableaccountnames.passColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslevelNull() As Boolean
            Return Me.IsNull(Me.tableaccountnames.levelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlevelNull()
            Me(Me.tableaccountnames.levelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspersonsnameNull() As Boolean
            Return Me.IsNull(Me.tableaccountnames.personsnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpersonsnameNull()
            Me(Me.tableaccountnames.personsnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastlogNull() As Boolean
            Return Me.IsNull(Me.tableaccountnames.lastlogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastlogNull()
            Me(Me.tableaccountnames.lastlogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isk9Null() As Boolean
            Return Me.IsNull(Me.tableaccountnames.k9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setk9Null()
            Me(Me.tableaccountnames.k9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsteamtypeNull() As Boolean
            Return Me.IsNull(Me.tableaccountnames.teamtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetteamtypeNull()
            Me(Me.tableaccountnames.teamtypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class activitycodesRow
        Inherits Global.System.Data.DataRow
        
        Private tableactivitycodes As activitycodesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableactivitycodes = CType(Me.Table,activitycodesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACT_Type() As String
            Get
                Return CType(Me(Me.tableactivitycodes.ACT_TypeColumn),String)
            End Get
            Set
                Me(Me.tableactivitycodes.ACT_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACT_IsNew() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableactivitycodes.ACT_IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACT_IsNew' in table 'activitycodes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableactivitycodes.ACT_IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACT_Stamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableactivitycodes.ACT_StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACT_Stamp' in table 'activitycodes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableactivitycodes.ACT_StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACT_IsNewNull() As Boolean
            Return Me.IsNull(Me.tableactivitycodes.ACT_IsNewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACT_IsNewNull()
            Me(Me.tableactivitycodes.ACT_IsNewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACT_StampNull() As Boolean
            Return Me.IsNull(Me.tableactivitycodes.ACT_StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACT_StampNull()
            Me(Me.tableactivitycodes.ACT_StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AgencyInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgencyInfo As AgencyInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgencyInfo = CType(Me.Table,AgencyInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_ID() As Integer
            Get
                Return CType(Me(Me.tableAgencyInfo.AGY_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_AgencyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_AgencyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_AgencyName' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_AgencyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Address1' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_URL' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Email' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Phone' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_FAX' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Administrator() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_AdministratorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Administrator' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_AdministratorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_REG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG1' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_REG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_REG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG2' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_REG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_REG3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG3' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_REG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_REG4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG4' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_REG4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_REG5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_REG5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_REG5' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_REG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_CurrentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_CurrentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_CurrentDate' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_CurrentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Registered() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_RegisteredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Registered' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_RegisteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Uses() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_UsesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Uses' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_UsesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_BudgetYR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_BudgetYRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_BudgetYR' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_BudgetYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Pref1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_Pref1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Pref1' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_Pref1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Pref2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_Pref2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Pref2' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_Pref2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Pref3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_Pref3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Pref3' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_Pref3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_Pref4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_Pref4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_Pref4' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_Pref4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_TempRegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_TempRegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_TempRegDate' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_TempRegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_FinalREG() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_FinalREGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_FinalREG' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_FinalREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGY_BudgStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgencyInfo.AGY_BudgStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGY_BudgStart' in table 'AgencyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencyInfo.AGY_BudgStartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
