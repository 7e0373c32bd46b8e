Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UOFreportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUOF_ID As Global.System.Data.DataColumn
        
        Private columnUOF_Type As Global.System.Data.DataColumn
        
        Private columnUOF_RptDate As Global.System.Data.DataColumn
        
        Private columnUOF_OccDate As Global.System.Data.DataColumn
        
        Private columnUOF_OccTime As Global.System.Data.DataColumn
        
        Private columnUOF_Loc As Global.System.Data.DataColumn
        
        Private columnUOF_CaseID As Global.System.Data.DataColumn
        
        Private columnUOF_ImmSup As Global.System.Data.DataColumn
        
        Private columnUOF_Subject As Global.System.Data.DataColumn
        
        Private columnUOF_SubjDOB As Global.System.Data.DataColumn
        
        Private columnUOF_SubjAge As Global.System.Data.DataColumn
        
        Private columnUOF_SubjSoc As Global.System.Data.DataColumn
        
        Private columnUOF_SubjAddress As Global.System.Data.DataColumn
        
        Private columnUOF_SubjCity As Global.System.Data.DataColumn
        
        Private columnUOF_SubjState As Global.System.Data.DataColumn
        
        Private columnUOF_SubjZip As Global.System.Data.DataColumn
        
        Private columnUOF_SubjPhone As Global.System.Data.DataColumn
        
        Private columnUOF_SubjGender As Global.System.Data.DataColumn
        
        Private columnUOF_VisInjury As Global.System.Data.DataColumn
        
        Private columnUOF_Examined As Global.System.Data.DataColumn
        
        Private columnUOF_ReqTreatment As Global.System.Data.DataColumn
        
        Private columnUOF_TreatmentExpl As Global.System.Data.DataColumn
        
        Private columnUOF_Physician As Global.System.Data.DataColumn
        
        Private columnUOF_ExamLoc As Global.System.Data.DataColumn
        
        Private columnUOF_ExamTime As Global.System.Data.DataColumn
        
        Private columnUOF_SubjActions As Global.System.Data.DataColumn
        
        Private columnUOF_ApprOffLeash As Global.System.Data.DataColumn
        
        Private columnUOF_ContOnLeash As Global.System.Data.DataColumn
        
        Private columnUOF_VerbalGiven As Global.System.Data.DataColumn
        
        Private columnUOF_ReasonNoVerbal As Global.System.Data.DataColumn
        
        Private columnUOF_NumOfBites As Global.System.Data.DataColumn
        
        Private columnUOF_K9Obeyed As Global.System.Data.DataColumn
        
        Private columnUOF_K9Assaulted As Global.System.Data.DataColumn
        
        Private columnUOF_K9Injured As Global.System.Data.DataColumn
        
        Private columnUOF_K9Injuries As Global.System.Data.DataColumn
        
        Private columnUOF_K9TreatCost As Global.System.Data.DataColumn
        
        Private columnUOF_Narrative As Global.System.Data.DataColumn
        
        Private columnUOF_K9 As Global.System.Data.DataColumn
        
        Private columnUOF_Handler As Global.System.Data.DataColumn
        
        Private columnUOF_Badge As Global.System.Data.DataColumn
        
        Private columnUOF_ReviewBy As Global.System.Data.DataColumn
        
        Private columnUOF_RevDate As Global.System.Data.DataColumn
        
        Private columnUOF_Vet As Global.System.Data.DataColumn
        
        Private columnUOF_WaiveTreatment As Global.System.Data.DataColumn
        
        Private columnUSE_ID As Global.System.Data.DataColumn
        
        Private columnUOFoff_ID As Global.System.Data.DataColumn
        
        Private columnUOFoff_Name As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UOFreport"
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
        Public ReadOnly Property UOF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_RptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_RptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_OccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_OccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_OccTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_OccTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_LocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Loc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_CaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_CaseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ImmSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ImmSup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Subject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjSoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjGenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_VisInjuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_VisInjury
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ExaminedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Examined
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ReqTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ReqTreatment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_TreatmentExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_TreatmentExpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_PhysicianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Physician
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ExamLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ExamLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ExamTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ExamTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_SubjActionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_SubjActions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ApprOffLeashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ApprOffLeash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ContOnLeashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ContOnLeash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_VerbalGivenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_VerbalGiven
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ReasonNoVerbalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ReasonNoVerbal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_NumOfBitesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_NumOfBites
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9ObeyedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Obeyed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9AssaultedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Assaulted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9InjuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Injured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9InjuriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9Injuries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9TreatCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9TreatCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_NarrativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Narrative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_K9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_K9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_HandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Handler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_BadgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Badge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_ReviewByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_ReviewBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_RevDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_RevDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_VetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Vet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_WaiveTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_WaiveTreatment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOFoff_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOFoff_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOFoff_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOFoff_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UOFreportRow
            Get
                Return CType(Me.Rows(index),UOFreportRow)
            End Get
        End Property
        
        Public Event UOFreportRowChanging As UOFreportRowChangeEventHandler
        
        Public Event UOFreportRowChanged As UOFreportRowChangeEventHandler
        
        Public Event UOFreportRowDeleting As UOFreportRowChangeEventHandler
        
        Public Event UOFreportRowDeleted As UOFreportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUOFreportRow(ByVal row As UOFreportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUOFreportRow( _
                    ByVal UOF_ID As String,  _
                    ByVal UOF_Type As String,  _
                    ByVal UOF_RptDate As Date,  _
                    ByVal UOF_OccDate As Date,  _
                    ByVal UOF_OccTime As Date,  _
                    ByVal UOF_Loc As String,  _
                    ByVal UOF_CaseID As String,  _
                    ByVal UOF_ImmSup As String,  _
                    ByVal UOF_Subject As String,  _
                    ByVal UOF_SubjDOB As Date,  _
                    ByVal UOF_SubjAge As Integer,  _
                    ByVal UOF_SubjSoc As String,  _
                    ByVal UOF_SubjAddress As String,  _
                    ByVal UOF_SubjCity As String,  _
                    ByVal UOF_SubjState As String,  _
                    ByVal UOF_SubjZip As String,  _
                    ByVal UOF_SubjPhone As String,  _
                    ByVal UOF_SubjGender As String,  _
                    ByVal UOF_VisInjury As String,  _
                    ByVal UOF_Examined As String,  _
                    ByVal UOF_ReqTreatment As String,  _
                    ByVal UOF_TreatmentExpl As String,  _
                    ByVal UOF_Physician As String,  _
                    ByVal UOF_ExamLoc As String,  _
                    ByVal UOF_ExamTime As Date,  _
                    ByVal UOF_SubjActions As String,  _
                    ByVal UOF_ApprOffLeash As String,  _
                    ByVal UOF_ContOnLeash As String,  _
                    ByVal UOF_VerbalGiven As String,  _
                    ByVal UOF_ReasonNoVerbal As String,  _
                    ByVal UOF_NumOfBites As String,  _
                    ByVal UOF_K9Obeyed As String,  _
                    ByVal UOF_K9Assaulted As String,  _
                    ByVal UOF_K9Injured As String,  _
                    ByVal UOF_K9Injuries As String,  _
                    ByVal UOF_K9TreatCost As Decimal,  _
                    ByVal UOF_Narrative As String,  _
                    ByVal UOF_K9 As String,  _
                    ByVal UOF_Handler As String,  _
                    ByVal UOF_Badge As String,  _
                    ByVal UOF_ReviewBy As String,  _
                    ByVal UOF_RevDate As Date,  _
                    ByVal UOF_Vet As String,  _
                    ByVal UOF_WaiveTreatment As String,  _
                    ByVal USE_ID As String,  _
                    ByVal UOFoff_ID As String,  _
                    ByVal UOFoff_Name As String,  _
                    ByVal Expr1 As String) As UOFreportRow
            Dim rowUOFreportRow As UOFreportRow = CType(Me.NewRow,UOFreportRow)
            Dim columnValuesArray() As Object = New Object() {UOF_ID, UOF_Type, UOF_RptDate, UOF_OccDate, UOF_OccTime, UOF_Loc, UOF_CaseID, UOF_ImmSup, UOF_Subject, UOF_SubjDOB, UOF_SubjAge, UOF_SubjSoc, UOF_SubjAddress, UOF_SubjCity, UOF_SubjState, UOF_SubjZip, UOF_SubjPhone, UOF_SubjGender, UOF_VisInjury, UOF_Examined, UOF_ReqTreatment, UOF_TreatmentExpl, UOF_Physician, UOF_ExamLoc, UOF_ExamTime, UOF_SubjActions, UOF_ApprOffLeash, UOF_ContOnLeash, UOF_VerbalGiven, UOF_ReasonNoVerbal, UOF_NumOfBites, UOF_K9Obeyed, UOF_K9Assaulted, UOF_K9Injured, UOF_K9Injuries, UOF_K9TreatCost, UOF_Narrative, UOF_K9, UOF_Handler, UOF_Badge, UOF_ReviewBy, UOF_RevDate, UOF_Vet, UOF_WaiveTreatment, USE_ID, UOFoff_ID, UOFoff_Name, Expr1}
            rowUOFreportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUOFreportRow)
            Return rowUOFreportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UOFreportDataTable = CType(MyBase.Clone,UOFreportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UOFreportDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUOF_ID = MyBase.Columns("UOF_ID")
            Me.columnUOF_Type = MyBase.Columns("UOF_Type")
            Me.columnUOF_RptDate = MyBase.Columns("UOF_RptDate")
            Me.columnUOF_OccDate = MyBase.Columns("UOF_OccDate")
            Me.columnUOF_OccTime = MyBase.Columns("UOF_OccTime")
            Me.columnUOF_Loc = MyBase.Columns("UOF_Loc")
            Me.columnUOF_CaseID = MyBase.Columns("UOF_CaseID")
            Me.columnUOF_ImmSup = MyBase.Columns("UOF_ImmSup")
            Me.columnUOF_Subject = MyBase.Columns("UOF_Subject")
            Me.columnUOF_SubjDOB = MyBase.Columns("UOF_SubjDOB")
            Me.columnUOF_SubjAge = MyBase.Columns("UOF_SubjAge")
            Me.columnUOF_SubjSoc = MyBase.Columns("UOF_SubjSoc")
            Me.columnUOF_SubjAddress = MyBase.Columns("UOF_SubjAddress")
            Me.columnUOF_SubjCity = MyBase.Columns("UOF_SubjCity")
            Me.columnUOF_SubjState = MyBase.Columns("UOF_SubjState")
            Me.columnUOF_SubjZip = MyBase.Columns("UOF_SubjZip")
            Me.columnUOF_SubjPhone = MyBase.Columns("UOF_SubjPhone")
            Me.columnUOF_SubjGender = MyBase.Columns("UOF_SubjGender")
            Me.columnUOF_VisInjury = MyBase.Columns("UOF_VisInjury")
            Me.columnUOF_Examined = MyBase.Columns("UOF_Examined")
            Me.columnUOF_ReqTreatment = MyBase.Columns("UOF_ReqTreatment")
            Me.columnUOF_TreatmentExpl = MyBase.Columns("UOF_TreatmentExpl")
            Me.columnUOF_Physician = MyBase.Columns("UOF_Physician")
            Me.columnUOF_ExamLoc = MyBase.Columns("UOF_ExamLoc")
            Me.columnUOF_ExamTime = MyBase.Columns("UOF_ExamTime")
            Me.columnUOF_SubjActions = MyBase.Columns("UOF_SubjActions")
            Me.columnUOF_ApprOffLeash = MyBase.Columns("UOF_ApprOffLeash")
            Me.columnUOF_ContOnLeash = MyBase.Columns("UOF_ContOnLeash")
            Me.columnUOF_VerbalGiven = MyBase.Columns("UOF_VerbalGiven")
            Me.columnUOF_ReasonNoVerbal = MyBase.Columns("UOF_ReasonNoVerbal")
            Me.columnUOF_NumOfBites = MyBase.Columns("UOF_NumOfBites")
            Me.columnUOF_K9Obeyed = MyBase.Columns("UOF_K9Obeyed")
            Me.columnUOF_K9Assaulted = MyBase.Columns("UOF_K9Assaulted")
            Me.columnUOF_K9Injured = MyBase.Columns("UOF_K9Injured")
            Me.columnUOF_K9Injuries = MyBase.Columns("UOF_K9Injuries")
            Me.columnUOF_K9TreatCost = MyBase.Columns("UOF_K9TreatCost")
            Me.columnUOF_Narrative = MyBase.Columns("UOF_Narrative")
            Me.columnUOF_K9 = MyBase.Columns("UOF_K9")
            Me.columnUOF_Handler = MyBase.Columns("UOF_Handler")
            Me.columnUOF_Badge = MyBase.Columns("UOF_Badge")
            Me.columnUOF_ReviewBy = MyBase.Columns("UOF_ReviewBy")
            Me.columnUOF_RevDate = MyBase.Columns("UOF_RevDate")
            Me.columnUOF_Vet = MyBase.Columns("UOF_Vet")
            Me.columnUOF_WaiveTreatment = MyBase.Columns("UOF_WaiveTreatment")
            Me.columnUSE_ID = MyBase.Columns("USE_ID")
            Me.columnUOFoff_ID = MyBase.Columns("UOFoff_ID")
            Me.columnUOFoff_Name = MyBase.Columns("UOFoff_Name")
            Me.columnExpr1 = MyBase.Columns("Expr1")
        End Sub
        
    End Class
    
End Class
