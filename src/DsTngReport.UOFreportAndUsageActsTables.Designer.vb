Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UOFreportDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUOF_ID = New Global.System.Data.DataColumn("UOF_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ID)
            Me.columnUOF_Type = New Global.System.Data.DataColumn("UOF_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Type)
            Me.columnUOF_RptDate = New Global.System.Data.DataColumn("UOF_RptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_RptDate)
            Me.columnUOF_OccDate = New Global.System.Data.DataColumn("UOF_OccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_OccDate)
            Me.columnUOF_OccTime = New Global.System.Data.DataColumn("UOF_OccTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_OccTime)
            Me.columnUOF_Loc = New Global.System.Data.DataColumn("UOF_Loc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Loc)
            Me.columnUOF_CaseID = New Global.System.Data.DataColumn("UOF_CaseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_CaseID)
            Me.columnUOF_ImmSup = New Global.System.Data.DataColumn("UOF_ImmSup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ImmSup)
            Me.columnUOF_Subject = New Global.System.Data.DataColumn("UOF_Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Subject)
            Me.columnUOF_SubjDOB = New Global.System.Data.DataColumn("UOF_SubjDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjDOB)
            Me.columnUOF_SubjAge = New Global.System.Data.DataColumn("UOF_SubjAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjAge)
            Me.columnUOF_SubjSoc = New Global.System.Data.DataColumn("UOF_SubjSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjSoc)
            Me.columnUOF_SubjAddress = New Global.System.Data.DataColumn("UOF_SubjAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjAddress)
            Me.columnUOF_SubjCity = New Global.System.Data.DataColumn("UOF_SubjCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjCity)
            Me.columnUOF_SubjState = New Global.System.Data.DataColumn("UOF_SubjState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjState)
            Me.columnUOF_SubjZip = New Global.System.Data.DataColumn("UOF_SubjZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjZip)
            Me.columnUOF_SubjPhone = New Global.System.Data.DataColumn("UOF_SubjPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjPhone)
            Me.columnUOF_SubjGender = New Global.System.Data.DataColumn("UOF_SubjGender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjGender)
            Me.columnUOF_VisInjury = New Global.System.Data.DataColumn("UOF_VisInjury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_VisInjury)
            Me.columnUOF_Examined = New Global.System.Data.DataColumn("UOF_Examined", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Examined)
            Me.columnUOF_ReqTreatment = New Global.System.Data.DataColumn("UOF_ReqTreatment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ReqTreatment)
            Me.columnUOF_TreatmentExpl = New Global.System.Data.DataColumn("UOF_TreatmentExpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_TreatmentExpl)
            Me.columnUOF_Physician = New Global.System.Data.DataColumn("UOF_Physician", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Physician)
            Me.columnUOF_ExamLoc = New Global.System.Data.DataColumn("UOF_ExamLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ExamLoc)
            Me.columnUOF_ExamTime = New Global.System.Data.DataColumn("UOF_ExamTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ExamTime)
            Me.columnUOF_SubjActions = New Global.System.Data.DataColumn("UOF_SubjActions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_SubjActions)
            Me.columnUOF_ApprOffLeash = New Global.System.Data.DataColumn("UOF_ApprOffLeash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ApprOffLeash)
            Me.columnUOF_ContOnLeash = New Global.System.Data.DataColumn("UOF_ContOnLeash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ContOnLeash)
            Me.columnUOF_VerbalGiven = New Global.System.Data.DataColumn("UOF_VerbalGiven", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_VerbalGiven)
            Me.columnUOF_ReasonNoVerbal = New Global.System.Data.DataColumn("UOF_ReasonNoVerbal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ReasonNoVerbal)
            Me.columnUOF_NumOfBites = New Global.System.Data.DataColumn("UOF_NumOfBites", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_NumOfBites)
            Me.columnUOF_K9Obeyed = New Global.System.Data.DataColumn("UOF_K9Obeyed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_K9Obeyed)
            Me.columnUOF_K9Assaulted = New Global.System.Data.DataColumn("UOF_K9Assaulted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_K9Assaulted)
            Me.columnUOF_K9Injured = New Global.System.Data.DataColumn("UOF_K9Injured", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_K9Injured)
            Me.columnUOF_K9Injuries = New Global.System.Data.DataColumn("UOF_K9Injuries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_K9Injuries)
            Me.columnUOF_K9TreatCost = New Global.System.Data.DataColumn("UOF_K9TreatCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_K9TreatCost)
            Me.columnUOF_Narrative = New Global.System.Data.DataColumn("UOF_Narrative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Narrative)
            Me.columnUOF_K9 = New Global.System.Data.DataColumn("UOF_K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_K9)
            Me.columnUOF_Handler = New Global.System.Data.DataColumn("UOF_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Handler)
            Me.columnUOF_Badge = New Global.System.Data.DataColumn("UOF_Badge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Badge)
            Me.columnUOF_ReviewBy = New Global.System.Data.DataColumn("UOF_ReviewBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_ReviewBy)
            Me.columnUOF_RevDate = New Global.System.Data.DataColumn("UOF_RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_RevDate)
            Me.columnUOF_Vet = New Global.System.Data.DataColumn("UOF_Vet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Vet)
            Me.columnUOF_WaiveTreatment = New Global.System.Data.DataColumn("UOF_WaiveTreatment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_WaiveTreatment)
            Me.columnUSE_ID = New Global.System.Data.DataColumn("USE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ID)
            Me.columnUOFoff_ID = New Global.System.Data.DataColumn("UOFoff_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOFoff_ID)
            Me.columnUOFoff_Name = New Global.System.Data.DataColumn("UOFoff_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOFoff_Name)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnUOF_ID.MaxLength = 50
            Me.columnUOF_Type.MaxLength = 50
            Me.columnUOF_Loc.MaxLength = 100
            Me.columnUOF_CaseID.MaxLength = 50
            Me.columnUOF_ImmSup.MaxLength = 50
            Me.columnUOF_Subject.MaxLength = 50
            Me.columnUOF_SubjSoc.MaxLength = 50
            Me.columnUOF_SubjAddress.MaxLength = 100
            Me.columnUOF_SubjCity.MaxLength = 50
            Me.columnUOF_SubjState.MaxLength = 50
            Me.columnUOF_SubjZip.MaxLength = 50
            Me.columnUOF_SubjPhone.MaxLength = 50
            Me.columnUOF_SubjGender.MaxLength = 50
            Me.columnUOF_VisInjury.MaxLength = 50
            Me.columnUOF_Examined.MaxLength = 50
            Me.columnUOF_ReqTreatment.MaxLength = 50
            Me.columnUOF_TreatmentExpl.MaxLength = 536870910
            Me.columnUOF_Physician.MaxLength = 50
            Me.columnUOF_ExamLoc.MaxLength = 50
            Me.columnUOF_SubjActions.MaxLength = 536870910
            Me.columnUOF_ApprOffLeash.MaxLength = 50
            Me.columnUOF_ContOnLeash.MaxLength = 50
            Me.columnUOF_VerbalGiven.MaxLength = 50
            Me.columnUOF_ReasonNoVerbal.MaxLength = 536870910
            Me.columnUOF_NumOfBites.MaxLength = 50
            Me.columnUOF_K9Obeyed.MaxLength = 50
            Me.columnUOF_K9Assaulted.MaxLength = 50
            Me.columnUOF_K9Injured.MaxLength = 50
            Me.columnUOF_K9Injuries.MaxLength = 536870910
            Me.columnUOF_Narrative.MaxLength = 536870910
            Me.columnUOF_K9.MaxLength = 50
            Me.columnUOF_Handler.MaxLength = 50
            Me.columnUOF_Badge.MaxLength = 50
            Me.columnUOF_ReviewBy.MaxLength = 50
            Me.columnUOF_Vet.MaxLength = 50
            Me.columnUOF_WaiveTreatment.MaxLength = 50
            Me.columnUSE_ID.MaxLength = 50
            Me.columnUOFoff_ID.MaxLength = 50
            Me.columnUOFoff_Name.MaxLength = 50
            Me.columnExpr1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUOFreportRow() As UOFreportRow
            Return CType(Me.NewRow,UOFreportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UOFreportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UOFreportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UOFreportRowChangedEvent) Is Nothing) Then
                RaiseEvent UOFreportRowChanged(Me, New UOFreportRowChangeEvent(CType(e.Row,UOFreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UOFreportRowChangingEvent) Is Nothing) Then
                RaiseEvent UOFreportRowChanging(Me, New UOFreportRowChangeEvent(CType(e.Row,UOFreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UOFreportRowDeletedEvent) Is Nothing) Then
                RaiseEvent UOFreportRowDeleted(Me, New UOFreportRowChangeEvent(CType(e.Row,UOFreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UOFreportRowDeletingEvent) Is Nothing) Then
                RaiseEvent UOFreportRowDeleting(Me, New UOFreportRowChangeEvent(CType(e.Row,UOFreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUOFreportRow(ByVal row As UOFreportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsTngReport = New DsTngReport
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UOFreportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsageActsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUSE_ID As Global.System.Data.DataColumn
        
        Private columnUSE_AgyNum As Global.System.Data.DataColumn
        
        Private columnUSE_Date As Global.System.Data.DataColumn
        
        Private columnUSE_LocAddress As Global.System.Data.DataColumn
        
        Private columnUSE_LocCity As Global.System.Data.DataColumn
        
        Private columnUSE_District As Global.System.Data.DataColumn
        
        Private columnUSE_Type As Global.System.Data.DataColumn
        
        Private columnUSE_DepartTime As Global.System.Data.DataColumn
        
        Private columnUSE_ArriveTime As Global.System.Data.DataColumn
        
        Private columnUSE_ClearTime As Global.System.Data.DataColumn
        
        Private columnUSE_TotTime As Global.System.Data.DataColumn
        
        Private columnUSE_ReqOfficer As Global.System.Data.DataColumn
        
        Private columnUSE_ReqAgy As Global.System.Data.DataColumn
        
        Private columnUSE_ReqFor As Global.System.Data.DataColumn
        
        Private columnUSE_Handler As Global.System.Data.DataColumn
        
        Private columnUSE_K9 As Global.System.Data.DataColumn
        
        Private columnUSE_Count As Global.System.Data.DataColumn
        
        Private columnUSE_BegMiles As Global.System.Data.DataColumn
        
        Private columnUSE_EndMiles As Global.System.Data.DataColumn
        
        Private columnUSE_TotMiles As Global.System.Data.DataColumn
        
        Private columnUSE_Team As Global.System.Data.DataColumn
        
        Private columnUSE_UOF As Global.System.Data.DataColumn
        
        Private columnUSE_ReqMethod As Global.System.Data.DataColumn
        
        Private columnUSE_Callout As Global.System.Data.DataColumn
        
        Private columnUSE_Warrant As Global.System.Data.DataColumn
        
        Private columnUSE_WarrantNum As Global.System.Data.DataColumn
        
        Private columnUSE_Weather1 As Global.System.Data.DataColumn
        
        Private columnUSE_DutyStat As Global.System.Data.DataColumn
        
        Private columnUSE_WarrantByk9 As Global.System.Data.DataColumn
        
        Private columnUSE_GroundCond As Global.System.Data.DataColumn
        
        Private columnUSE_Weather2 As Global.System.Data.DataColumn
        
        Private columnUSE_Temp As Global.System.Data.DataColumn
        
        Private columnUSE_Wind As Global.System.Data.DataColumn
        
        Private columnUSE_Arrests As Global.System.Data.DataColumn
        
        Private columnUSE_NumArrests As Global.System.Data.DataColumn
        
        Private columnUSE_CompTime As Global.System.Data.DataColumn
        
        Private columnUSE_UnCompTime As Global.System.Data.DataColumn
        
        Private columnUSE_Narrative As Global.System.Data.DataColumn
        
        Private columnUSE_ActPresent As Global.System.Data.DataColumn
        
        Private columnUSE_IsNew As Global.System.Data.DataColumn
        
        Private columnUSE_Stamp As Global.System.Data.DataColumn
        
        Private columnUseAct_ID As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnUseAct_Type As Global.System.Data.DataColumn
        
        Private columnUseAct_Notes As Global.System.Data.DataColumn
        
        Private columnUseAct_Date As Global.System.Data.DataColumn
        
        Private columnUseAct_Count As Global.System.Data.DataColumn
        
        Private columnUseAct_Wgt As Global.System.Data.DataColumn
        
        Private columnUseAct_WgtUnit As Global.System.Data.DataColumn
        
        Private columnUseAct_WgtLbs As Global.System.Data.DataColumn
        
        Private columnUseAct_Value As Global.System.Data.DataColumn
        
        Private columnUseAct_JailLoc As Global.System.Data.DataColumn
        
        Private columnUseAct_LocType As Global.System.Data.DataColumn
        
        Private columnUseAct_FindType As Global.System.Data.DataColumn
        
        Private columnUseAct_PropertyNum As Global.System.Data.DataColumn
        
        Private columnUseAct_Amount As Global.System.Data.DataColumn
        
        Private columnUseAct_ProperRelease As Global.System.Data.DataColumn
        
        Private columnUseAct_HasParent As Global.System.Data.DataColumn
        
        Private columnUseAct_IsNew As Global.System.Data.DataColumn
        
        Private columnUseAct_Stamp As Global.System.Data.DataColumn
        
        Private columnUseAct_SearchEval As Global.System.Data.DataColumn
        
        Private columnUseAct_IndicateEval As Global.System.Data.DataColumn
        
        Private columnUseAct_DifficultyEval As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackDistFt As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackScentItemUsed As Global.System.Data.DataColumn
        
        Private columnUseAct_TrackScentItem As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UsageActs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_AgyNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_AgyNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_LocAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_LocAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_LocCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_LocCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_District
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DepartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_DepartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ArriveTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ArriveTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ClearTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ClearTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TotTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_TotTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqOfficerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqOfficer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqAgyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqAgy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_K9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_K9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_BegMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_BegMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_EndMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_EndMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TotMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_TotMiles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Team
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_UOFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_UOF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ReqMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ReqMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_CalloutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Callout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WarrantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Warrant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WarrantNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_WarrantNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_Weather1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Weather1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_DutyStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_DutyStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WarrantByk9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_WarrantByk9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_GroundCondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_GroundCond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_Weather2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Weather2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_WindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Wind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ArrestsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Arrests
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_NumArrestsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_NumArrests
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_CompTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_CompTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_UnCompTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_UnCompTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_NarrativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Narrative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_ActPresentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ActPresent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_Stamp
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event UsageActsRowChanging As UsageActsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event UsageActsRowChanged As UsageActsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event UsageActsRowDeleting As UsageActsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event UsageActsRowDeleted As UsageActsRowChangeEventHandler
        
    End Class
    
End Class
