Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsageActsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUSE_ID = New Global.System.Data.DataColumn("USE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ID)
            Me.columnUSE_AgyNum = New Global.System.Data.DataColumn("USE_AgyNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_AgyNum)
            Me.columnUSE_Date = New Global.System.Data.DataColumn("USE_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Date)
            Me.columnUSE_LocAddress = New Global.System.Data.DataColumn("USE_LocAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_LocAddress)
            Me.columnUSE_LocCity = New Global.System.Data.DataColumn("USE_LocCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_LocCity)
            Me.columnUSE_District = New Global.System.Data.DataColumn("USE_District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_District)
            Me.columnUSE_Type = New Global.System.Data.DataColumn("USE_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Type)
            Me.columnUSE_DepartTime = New Global.System.Data.DataColumn("USE_DepartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_DepartTime)
            Me.columnUSE_ArriveTime = New Global.System.Data.DataColumn("USE_ArriveTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ArriveTime)
            Me.columnUSE_ClearTime = New Global.System.Data.DataColumn("USE_ClearTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ClearTime)
            Me.columnUSE_TotTime = New Global.System.Data.DataColumn("USE_TotTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_TotTime)
            Me.columnUSE_ReqOfficer = New Global.System.Data.DataColumn("USE_ReqOfficer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqOfficer)
            Me.columnUSE_ReqAgy = New Global.System.Data.DataColumn("USE_ReqAgy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqAgy)
            Me.columnUSE_ReqFor = New Global.System.Data.DataColumn("USE_ReqFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqFor)
            Me.columnUSE_Handler = New Global.System.Data.DataColumn("USE_Handler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Handler)
            Me.columnUSE_K9 = New Global.System.Data.DataColumn("USE_K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_K9)
            Me.columnUSE_Count = New Global.System.Data.DataColumn("USE_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Count)
            Me.columnUSE_BegMiles = New Global.System.Data.DataColumn("USE_BegMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_BegMiles)
            Me.columnUSE_EndMiles = New Global.System.Data.DataColumn("USE_EndMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_EndMiles)
            Me.columnUSE_TotMiles = New Global.System.Data.DataColumn("USE_TotMiles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_TotMiles)
            Me.columnUSE_Team = New Global.System.Data.DataColumn("USE_Team", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Team)
            Me.columnUSE_UOF = New Global.System.Data.DataColumn("USE_UOF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_UOF)
            Me.columnUSE_ReqMethod = New Global.System.Data.DataColumn("USE_ReqMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ReqMethod)
            Me.columnUSE_Callout = New Global.System.Data.DataColumn("USE_Callout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Callout)
            Me.columnUSE_Warrant = New Global.System.Data.DataColumn("USE_Warrant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Warrant)
            Me.columnUSE_WarrantNum = New Global.System.Data.DataColumn("USE_WarrantNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_WarrantNum)
            Me.columnUSE_Weather1 = New Global.System.Data.DataColumn("USE_Weather1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Weather1)
            Me.columnUSE_DutyStat = New Global.System.Data.DataColumn("USE_DutyStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_DutyStat)
            Me.columnUSE_WarrantByk9 = New Global.System.Data.DataColumn("USE_WarrantByk9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_WarrantByk9)
            Me.columnUSE_GroundCond = New Global.System.Data.DataColumn("USE_GroundCond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_GroundCond)
            Me.columnUSE_Weather2 = New Global.System.Data.DataColumn("USE_Weather2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Weather2)
            Me.columnUSE_Temp = New Global.System.Data.DataColumn("USE_Temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Temp)
            Me.columnUSE_Wind = New Global.System.Data.DataColumn("USE_Wind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Wind)
            Me.columnUSE_Arrests = New Global.System.Data.DataColumn("USE_Arrests", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Arrests)
            Me.columnUSE_NumArrests = New Global.System.Data.DataColumn("USE_NumArrests", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_NumArrests)
            Me.columnUSE_CompTime = New Global.System.Data.DataColumn("USE_CompTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_CompTime)
            Me.columnUSE_UnCompTime = New Global.System.Data.DataColumn("USE_UnCompTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_UnCompTime)
            Me.columnUSE_Narrative = New Global.System.Data.DataColumn("USE_Narrative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Narrative)
            Me.columnUSE_ActPresent = New Global.System.Data.DataColumn("USE_ActPresent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_ActPresent)
            Me.columnUSE_IsNew = New Global.System.Data.DataColumn("USE_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_IsNew)
            Me.columnUSE_Stamp = New Global.System.Data.DataColumn("USE_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_Stamp)
            Me.columnUseAct_ID = New Global.System.Data.DataColumn("UseAct_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_ID)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnUseAct_Type = New Global.System.Data.DataColumn("UseAct_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Type)
            Me.columnUseAct_Notes = New Global.System.Data.DataColumn("UseAct_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Notes)
            Me.columnUseAct_Date = New Global.System.Data.DataColumn("UseAct_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Date)
            Me.columnUseAct_Count = New Global.System.Data.DataColumn("UseAct_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Count)
            Me.columnUseAct_Wgt = New Global.System.Data.DataColumn("UseAct_Wgt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Wgt)
            Me.columnUseAct_WgtUnit = New Global.System.Data.DataColumn("UseAct_WgtUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_WgtUnit)
            Me.columnUseAct_WgtLbs = New Global.System.Data.DataColumn("UseAct_WgtLbs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_WgtLbs)
            Me.columnUseAct_Value = New Global.System.Data.DataColumn("UseAct_Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Value)
            Me.columnUseAct_JailLoc = New Global.System.Data.DataColumn("UseAct_JailLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_JailLoc)
            Me.columnUseAct_LocType = New Global.System.Data.DataColumn("UseAct_LocType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_LocType)
            Me.columnUseAct_FindType = New Global.System.Data.DataColumn("UseAct_FindType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_FindType)
            Me.columnUseAct_PropertyNum = New Global.System.Data.DataColumn("UseAct_PropertyNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_PropertyNum)
            Me.columnUseAct_Amount = New Global.System.Data.DataColumn("UseAct_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Amount)
            Me.columnUseAct_ProperRelease = New Global.System.Data.DataColumn("UseAct_ProperRelease", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_ProperRelease)
            Me.columnUseAct_HasParent = New Global.System.Data.DataColumn("UseAct_HasParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_HasParent)
            Me.columnUseAct_IsNew = New Global.System.Data.DataColumn("UseAct_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_IsNew)
            Me.columnUseAct_Stamp = New Global.System.Data.DataColumn("UseAct_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_Stamp)
            Me.columnUseAct_SearchEval = New Global.System.Data.DataColumn("UseAct_SearchEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_SearchEval)
            Me.columnUseAct_IndicateEval = New Global.System.Data.DataColumn("UseAct_IndicateEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_IndicateEval)
            Me.columnUseAct_DifficultyEval = New Global.System.Data.DataColumn("UseAct_DifficultyEval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_DifficultyEval)
            Me.columnUseAct_TrackDistFt = New Global.System.Data.DataColumn("UseAct_TrackDistFt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackDistFt)
            Me.columnUseAct_TrackScentItemUsed = New Global.System.Data.DataColumn("UseAct_TrackScentItemUsed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackScentItemUsed)
            Me.columnUseAct_TrackScentItem = New Global.System.Data.DataColumn("UseAct_TrackScentItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseAct_TrackScentItem)
            Me.columnUSE_ID.MaxLength = 50
            Me.columnUSE_AgyNum.MaxLength = 25
            Me.columnUSE_LocAddress.MaxLength = 50
            Me.columnUSE_LocCity.MaxLength = 50
            Me.columnUSE_District.MaxLength = 30
            Me.columnUSE_Type.MaxLength = 40
            Me.columnUSE_ReqOfficer.MaxLength = 50
            Me.columnUSE_ReqAgy.MaxLength = 50
            Me.columnUSE_ReqFor.MaxLength = 50
            Me.columnUSE_Handler.MaxLength = 35
            Me.columnUSE_K9.MaxLength = 35
            Me.columnUSE_Team.MaxLength = 50
            Me.columnUSE_UOF.MaxLength = 3
            Me.columnUSE_ReqMethod.MaxLength = 25
            Me.columnUSE_Warrant.MaxLength = 3
            Me.columnUSE_WarrantNum.MaxLength = 25
            Me.columnUSE_Weather1.MaxLength = 50
            Me.columnUSE_DutyStat.MaxLength = 25
            Me.columnUSE_GroundCond.MaxLength = 50
            Me.columnUSE_Weather2.MaxLength = 50
            Me.columnUSE_Temp.MaxLength = 10
            Me.columnUSE_Wind.MaxLength = 8
            Me.columnUSE_Arrests.MaxLength = 3
            Me.columnUSE_Narrative.MaxLength = 536870910
            Me.columnUseAct_ID.MaxLength = 50
            Me.columnExpr1.MaxLength = 50
            Me.columnUseAct_Type.MaxLength = 50
            Me.columnUseAct_Notes.MaxLength = 150
            Me.columnUseAct_WgtUnit.MaxLength = 20
            Me.columnUseAct_JailLoc.MaxLength = 50
            Me.columnUseAct_LocType.MaxLength = 30
            Me.columnUseAct_FindType.MaxLength = 30
            Me.columnUseAct_PropertyNum.MaxLength = 50
            Me.columnUseAct_TrackScentItem.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUsageActsRow() As UsageActsRow
            Return CType(Me.NewRow,UsageActsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsageActsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsageActsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UsageActsRowChanged(Me, New UsageActsRowChangeEvent(CType(e.Row,UsageActsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UsageActsRowChanging(Me, New UsageActsRowChangeEvent(CType(e.Row,UsageActsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UsageActsRowDeleted(Me, New UsageActsRowChangeEvent(CType(e.Row,UsageActsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UsageActsRowDeleting(Me, New UsageActsRowChangeEvent(CType(e.Row,UsageActsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUsageActsRow(ByVal row As UsageActsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTngReport = New DsTngReport()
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
            attribute2.FixedValue = "UsageActsDataTable"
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
    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataTable1 As DataTable1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable1 = CType(Me.Table,DataTable1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_ID' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Date' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Start() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_StartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Start' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Finish() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_FinishColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Finish' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_TotalTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_TotalTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_TotalTime' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_TotalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Handler() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_HandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Handler' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_HandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_K9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_K9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_K9' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_K9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Location' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_City' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_District() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_District' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Summary() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_SummaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Summary' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_SummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_HandlerComments() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_HandlerCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_HandlerComments' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_HandlerCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_Count' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNG_TeamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataTable1.TNG_TeamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNG_TeamType' in table 'DataTable1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataTable1.TNG_TeamTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
