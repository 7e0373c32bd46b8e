Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UOFDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOF_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOF_Stamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UOFRow
            Get
                Return CType(Me.Rows(index),UOFRow)
            End Get
        End Property
        
        Public Event UOFRowChanging As UOFRowChangeEventHandler
        
        Public Event UOFRowChanged As UOFRowChangeEventHandler
        
        Public Event UOFRowDeleting As UOFRowChangeEventHandler
        
        Public Event UOFRowDeleted As UOFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUOFRow(ByVal row As UOFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUOFRow(ByVal UOF_ID As String, ByVal UOF_Type As String, ByVal UOF_RptDate As Date, ByVal UOF_OccDate As Date, ByVal UOF_OccTime As Date, ByVal UOF_Loc As String, ByVal UOF_CaseID As String, ByVal UOF_ImmSup As String, ByVal UOF_Subject As String, ByVal UOF_SubjDOB As Date, ByVal UOF_SubjAge As Integer, ByVal UOF_SubjSoc As String, ByVal UOF_SubjAddress As String, ByVal UOF_SubjCity As String, ByVal UOF_SubjState As String, ByVal UOF_SubjZip As String, ByVal UOF_SubjPhone As String, ByVal UOF_SubjGender As String, ByVal UOF_VisInjury As String, ByVal UOF_Examined As String, ByVal UOF_ReqTreatment As String, ByVal UOF_TreatmentExpl As String, ByVal UOF_Physician As String, ByVal UOF_ExamLoc As String, ByVal UOF_ExamTime As Date, ByVal UOF_SubjActions As String, ByVal UOF_ApprOffLeash As String, ByVal UOF_ContOnLeash As String, ByVal UOF_VerbalGiven As String, ByVal UOF_ReasonNoVerbal As String, ByVal UOF_NumOfBites As String, ByVal UOF_K9Obeyed As String, ByVal UOF_K9Assaulted As String, ByVal UOF_K9Injured As String, ByVal UOF_K9Injuries As String, ByVal UOF_K9TreatCost As Decimal, ByVal UOF_Narrative As String, ByVal UOF_K9 As String, ByVal UOF_Handler As String, ByVal UOF_Badge As String, ByVal UOF_ReviewBy As String, ByVal UOF_RevDate As Date, ByVal UOF_Vet As String, ByVal UOF_WaiveTreatment As String, ByVal USE_ID As String, ByVal UOF_IsNew As Boolean, ByVal UOF_Stamp As Date) As UOFRow
            Dim rowUOFRow As UOFRow = CType(Me.NewRow,UOFRow)
            Dim columnValuesArray() As Object = New Object() {UOF_ID, UOF_Type, UOF_RptDate, UOF_OccDate, UOF_OccTime, UOF_Loc, UOF_CaseID, UOF_ImmSup, UOF_Subject, UOF_SubjDOB, UOF_SubjAge, UOF_SubjSoc, UOF_SubjAddress, UOF_SubjCity, UOF_SubjState, UOF_SubjZip, UOF_SubjPhone, UOF_SubjGender, UOF_VisInjury, UOF_Examined, UOF_ReqTreatment, UOF_TreatmentExpl, UOF_Physician, UOF_ExamLoc, UOF_ExamTime, UOF_SubjActions, UOF_ApprOffLeash, UOF_ContOnLeash, UOF_VerbalGiven, UOF_ReasonNoVerbal, UOF_NumOfBites, UOF_K9Obeyed, UOF_K9Assaulted, UOF_K9Injured, UOF_K9Injuries, UOF_K9TreatCost, UOF_Narrative, UOF_K9, UOF_Handler, UOF_Badge, UOF_ReviewBy, UOF_RevDate, UOF_Vet, UOF_WaiveTreatment, USE_ID, UOF_IsNew, UOF_Stamp}
            rowUOFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUOFRow)
            Return rowUOFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUOF_ID(ByVal UOF_ID As String) As UOFRow
            Return CType(Me.Rows.Find(New Object() {UOF_ID}),UOFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UOFDataTable = CType(MyBase.Clone,UOFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UOFDataTable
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
            Me.columnUOF_IsNew = MyBase.Columns("UOF_IsNew")
            Me.columnUOF_Stamp = MyBase.Columns("UOF_Stamp")
        End Sub
        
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
            Me.columnUOF_IsNew = New Global.System.Data.DataColumn("UOF_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_IsNew)
            Me.columnUOF_Stamp = New Global.System.Data.DataColumn("UOF_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOF_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUOF_ID}, true))
            Me.columnUOF_ID.AllowDBNull = false
            Me.columnUOF_ID.Unique = true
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUOFRow() As UOFRow
            Return CType(Me.NewRow,UOFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UOFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UOFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UOFRowChangedEvent) Is Nothing) Then
                RaiseEvent UOFRowChanged(Me, New UOFRowChangeEvent(CType(e.Row,UOFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UOFRowChangingEvent) Is Nothing) Then
                RaiseEvent UOFRowChanging(Me, New UOFRowChangeEvent(CType(e.Row,UOFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UOFRowDeletedEvent) Is Nothing) Then
                RaiseEvent UOFRowDeleted(Me, New UOFRowChangeEvent(CType(e.Row,UOFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UOFRowDeletingEvent) Is Nothing) Then
                RaiseEvent UOFRowDeleting(Me, New UOFRowChangeEvent(CType(e.Row,UOFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUOFRow(ByVal row As UOFRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As WELDEFENDataSet = New WELDEFENDataSet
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
            attribute2.FixedValue = "UOFDataTable"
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
    Partial Public Class UOFofficersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUOFoff_ID As Global.System.Data.DataColumn
        
        Private columnUOFoff_Name As Global.System.Data.DataColumn
        
        Private columnUOF_ID As Global.System.Data.DataColumn
        
        Private columnUOFoff_HasParent As Global.System.Data.DataColumn
        
        Private columnUOFoff_IsNew As Global.System.Data.DataColumn
        
        Private columnUOFoff_Stamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UOFofficers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
