Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits DataSet

    Partial Public Class wgtunitsDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Builds the XML schema type for this table and adds the DataSet schema to xs only if an
        ''' identical copy is not already there. Repeated calls with the same set therefore leave
        ''' one copy, not duplicates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As WELDEFENDataSet = New WELDEFENDataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' Accepts zero or more elements from the XML Schema namespace, validated only where a
            ' definition is known (Lax).
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' One diffgram element is required (MinOccurs 1). MaxOccurs is left at its default.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed to the DataSet namespace, so a reader can tie the table type back to its
            ' DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "wgtunitsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A namespace match alone is not enough, because the set may hold a different schema
            ' under the same target namespace. Each candidate is compared byte for byte against
            ' this DataSet's serialized schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied first. Otherwise the
                        ' bytes of earlier schemas would stay in front of the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first, so the byte loop runs only on candidates
                        ' that could be identical.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Stops at the first differing byte or at the end of s1. Position is
                            ' left at the stop point, which the next test reads.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end means every byte matched, so the schema is already
                            ' present and must not be added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Runs on the early return as well, so both streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when a differing schema shares
            ' the target namespace. In that case both will sit in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class USEMainDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnUSE_ID As DataColumn

        Private columnUSE_AgyNum As DataColumn

        Private columnUSE_Date As DataColumn

        Private columnUSE_LocAddress As DataColumn

        Private columnUSE_LocCity As DataColumn

        Private columnUSE_District As DataColumn

        Private columnUSE_Type As DataColumn

        Private columnUSE_DepartTime As DataColumn

        Private columnUSE_ArriveTime As DataColumn

        Private columnUSE_ClearTime As DataColumn

        Private columnUSE_TotTime As DataColumn

        Private columnUSE_ReqOfficer As DataColumn

        Private columnUSE_ReqAgy As DataColumn

        Private columnUSE_ReqFor As DataColumn

        Private columnUSE_Handler As DataColumn

        Private columnUSE_K9 As DataColumn

        Private columnUSE_Count As DataColumn

        Private columnUSE_BegMiles As DataColumn

        Private columnUSE_EndMiles As DataColumn

        Private columnUSE_TotMiles As DataColumn

        Private columnUSE_Team As DataColumn

        Private columnUSE_UOF As DataColumn

        Private columnUSE_ReqMethod As DataColumn

        Private columnUSE_Callout As DataColumn

        Private columnUSE_Warrant As DataColumn

        Private columnUSE_WarrantNum As DataColumn

        Private columnUSE_WarrantByk9 As DataColumn

        Private columnUSE_DutyStat As DataColumn

        Private columnUSE_GroundCond As DataColumn

        Private columnUSE_Weather1 As DataColumn

        Private columnUSE_Weather2 As DataColumn

        Private columnUSE_Temp As DataColumn

        Private columnUSE_Wind As DataColumn

        Private columnUSE_Arrests As DataColumn

        Private columnUSE_NumArrests As DataColumn

        Private columnUSE_CompTime As DataColumn

        Private columnUSE_UnCompTime As DataColumn

        Private columnUSE_Narrative As DataColumn

        Private columnUSE_ActPresent As DataColumn

        Private columnUSE_IsNew As DataColumn

        Private columnUSE_Stamp As DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            ' The table name must be set before the columns are built, because later lookups rely
            ' on "USEMain".
            MyBase.New()
            Me.TableName = "USEMain"
            ' Column setup runs between BeginInit and EndInit, so table initialisation is
            ' completed only once, after all of it is in place.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings. No columns are added and InitVars is not called, so
        ''' every column field stays Nothing here. table.DataSet must not be Nothing, or the
        ''' comparisons below throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the table overrides its
            ' DataSet. Where it does not, they are left to come from whatever DataSet this table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the typed fields to them.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column accessor returns the field set by InitVars. It is Nothing if the named
        ''' column was absent when InitVars last ran.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_IDColumn() As DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_AgyNumColumn() As DataColumn
            Get
                Return Me.columnUSE_AgyNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_DateColumn() As DataColumn
            Get
                Return Me.columnUSE_Date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_LocAddressColumn() As DataColumn
            Get
                Return Me.columnUSE_LocAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_LocCityColumn() As DataColumn
            Get
                Return Me.columnUSE_LocCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_DistrictColumn() As DataColumn
            Get
                Return Me.columnUSE_District
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_TypeColumn() As DataColumn
            Get
                Return Me.columnUSE_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_DepartTimeColumn() As DataColumn
            Get
                Return Me.columnUSE_DepartTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ArriveTimeColumn() As DataColumn
            Get
                Return Me.columnUSE_ArriveTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ClearTimeColumn() As DataColumn
            Get
                Return Me.columnUSE_ClearTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_TotTimeColumn() As DataColumn
            Get
                Return Me.columnUSE_TotTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ReqOfficerColumn() As DataColumn
            Get
                Return Me.columnUSE_ReqOfficer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ReqAgyColumn() As DataColumn
            Get
                Return Me.columnUSE_ReqAgy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ReqForColumn() As DataColumn
            Get
                Return Me.columnUSE_ReqFor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_HandlerColumn() As DataColumn
            Get
                Return Me.columnUSE_Handler
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_K9Column() As DataColumn
            Get
                Return Me.columnUSE_K9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_CountColumn() As DataColumn
            Get
                Return Me.columnUSE_Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_BegMilesColumn() As DataColumn
            Get
                Return Me.columnUSE_BegMiles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_EndMilesColumn() As DataColumn
            Get
                Return Me.columnUSE_EndMiles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_TotMilesColumn() As DataColumn
            Get
                Return Me.columnUSE_TotMiles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_TeamColumn() As DataColumn
            Get
                Return Me.columnUSE_Team
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_UOFColumn() As DataColumn
            Get
                Return Me.columnUSE_UOF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ReqMethodColumn() As DataColumn
            Get
                Return Me.columnUSE_ReqMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_CalloutColumn() As DataColumn
            Get
                Return Me.columnUSE_Callout
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_WarrantColumn() As DataColumn
            Get
                Return Me.columnUSE_Warrant
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_WarrantNumColumn() As DataColumn
            Get
                Return Me.columnUSE_WarrantNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_WarrantByk9Column() As DataColumn
            Get
                Return Me.columnUSE_WarrantByk9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_DutyStatColumn() As DataColumn
            Get
                Return Me.columnUSE_DutyStat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_GroundCondColumn() As DataColumn
            Get
                Return Me.columnUSE_GroundCond
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_Weather1Column() As DataColumn
            Get
                Return Me.columnUSE_Weather1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_Weather2Column() As DataColumn
            Get
                Return Me.columnUSE_Weather2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_TempColumn() As DataColumn
            Get
                Return Me.columnUSE_Temp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_WindColumn() As DataColumn
            Get
                Return Me.columnUSE_Wind
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ArrestsColumn() As DataColumn
            Get
                Return Me.columnUSE_Arrests
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_NumArrestsColumn() As DataColumn
            Get
                Return Me.columnUSE_NumArrests
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_CompTimeColumn() As DataColumn
            Get
                Return Me.columnUSE_CompTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_UnCompTimeColumn() As DataColumn
            Get
                Return Me.columnUSE_UnCompTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_NarrativeColumn() As DataColumn
            Get
                Return Me.columnUSE_Narrative
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_ActPresentColumn() As DataColumn
            Get
                Return Me.columnUSE_ActPresent
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_IsNewColumn() As DataColumn
            Get
                Return Me.columnUSE_IsNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_StampColumn() As DataColumn
            Get
                Return Me.columnUSE_Stamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' removed by AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As USEMainRow
            Get
                ' Throws if index is out of range, or if the row at that position is not a
                ' USEMainRow.
                Return CType(Me.Rows(index), USEMainRow)
            End Get
        End Property

        Public Event USEMainRowChanging As USEMainRowChangeEventHandler

        Public Event USEMainRowChanged As USEMainRowChangeEventHandler

        Public Event USEMainRowDeleting As USEMainRowChangeEventHandler

        Public Event USEMainRowDeleted As USEMainRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddUSEMainRow(ByVal row As USEMainRow)
            ' The row must have come from this table's NewRow. Adding it enforces the table's
            ' constraints, such as a unique key.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddUSEMainRow(ByVal USE_ID As String, ByVal USE_AgyNum As String, ByVal USE_Date As Date, ByVal USE_LocAddress As String, ByVal USE_LocCity As String, ByVal USE_District As String, ByVal USE_Type As String, ByVal USE_DepartTime As Date, ByVal USE_ArriveTime As Date, ByVal USE_ClearTime As Date, ByVal USE_TotTime As Decimal, ByVal USE_ReqOfficer As String, ByVal USE_ReqAgy As String, ByVal USE_ReqFor As String, ByVal USE_Handler As String, ByVal USE_K9 As String, ByVal USE_Count As Integer, ByVal USE_BegMiles As Integer, ByVal USE_EndMiles As Integer, ByVal USE_TotMiles As Integer, ByVal USE_Team As String, ByVal USE_UOF As String, ByVal USE_ReqMethod As String, ByVal USE_Callout As Boolean, ByVal USE_Warrant As String, ByVal USE_WarrantNum As String, ByVal USE_WarrantByk9 As Boolean, ByVal USE_DutyStat As String, ByVal USE_GroundCond As String, ByVal USE_Weather1 As String, ByVal USE_Weather2 As String, ByVal USE_Temp As String, ByVal USE_Wind As String, ByVal USE_Arrests As String, ByVal USE_NumArrests As Integer, ByVal USE_CompTime As Decimal, ByVal USE_UnCompTime As Decimal, ByVal USE_Narrative As String, ByVal USE_ActPresent As Boolean, ByVal USE_IsNew As Boolean, ByVal USE_Stamp As Date) As USEMainRow
            Dim rowUSEMainRow As USEMainRow = CType(Me.NewRow, USEMainRow)
            ' The order must match the table's column order exactly, because ItemArray assigns by
            ' position. There are 41 values for the 41 columns, from USE_ID through USE_Stamp.
            ' Inserting a column in the schema without updating this list shifts every later value
            ' into the wrong column.
            Dim columnValuesArray() As Object = New Object() {USE_ID, USE_AgyNum, USE_Date, USE_LocAddress, USE_LocCity, USE_District, USE_Type, USE_DepartTime, USE_ArriveTime, USE_ClearTime, USE_TotTime, USE_ReqOfficer, USE_ReqAgy, USE_ReqFor, USE_Handler, USE_K9, USE_Count, USE_BegMiles, USE_EndMiles, USE_TotMiles, USE_Team, USE_UOF, USE_ReqMethod, USE_Callout, USE_Warrant, USE_WarrantNum, USE_WarrantByk9, USE_DutyStat, USE_GroundCond, USE_Weather1, USE_Weather2, USE_Temp, USE_Wind, USE_Arrests, USE_NumArrests, USE_CompTime, USE_UnCompTime, USE_Narrative, USE_ActPresent, USE_IsNew, USE_Stamp}
            ' Values are converted to each column's type on assignment. A mismatch, such as text
            ' in a Date column, throws here, before the row is added.
            rowUSEMainRow.ItemArray = columnValuesArray
            ' The row joins the table only after all values are set. A duplicate USE_ID or other
            ' constraint breach throws at this point, and the row is not added.
            Me.Rows.Add(rowUSEMainRow)
            Return rowUSEMainRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByUSE_ID(ByVal USE_ID As String) As USEMainRow
            ' Rows.Find searches on the primary key and returns Nothing when no row matches. It
            ' throws if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {USE_ID}), USEMainRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the rows as Object, including rows marked Deleted, so callers casting to
            ' USEMainRow should check RowState.
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            ' The clone gets its own columns, so InitVars points the typed column fields at the
            ' clone's columns rather than at this table's.
            Dim cln As USEMainDataTable = CType(MyBase.Clone, USEMainDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base DataTable operations that build a new table, such as Clone, produce a
            ' USEMainDataTable rather than a plain DataTable.
            Return New USEMainDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnUSE_ID = MyBase.Columns("USE_ID")
            Me.columnUSE_AgyNum = MyBase.Columns("USE_AgyNum")
            Me.columnUSE_Date = MyBase.Columns("USE_Date")
            Me.columnUSE_LocAddress = MyBase.Columns("USE_LocAddress")
            Me.columnUSE_LocCity = MyBase.Columns("USE_LocCity")
            Me.columnUSE_District = MyBase.Columns("USE_District")
            Me.columnUSE_Type = MyBase.Columns("USE_Type")
            Me.columnUSE_DepartTime = MyBase.Columns("USE_DepartTime")
            Me.columnUSE_ArriveTime = MyBase.Columns("USE_ArriveTime")
            Me.columnUSE_ClearTime = MyBase.Columns("USE_ClearTime")
            Me.columnUSE_TotTime = MyBase.Columns("USE_TotTime")
            Me.columnUSE_ReqOfficer = MyBase.Columns("USE_ReqOfficer")
            Me.columnUSE_ReqAgy = MyBase.Columns("USE_ReqAgy")
            Me.columnUSE_ReqFor = MyBase.Columns("USE_ReqFor")
            Me.columnUSE_Handler = MyBase.Columns("USE_Handler")
            Me.columnUSE_K9 = MyBase.Columns("USE_K9")
            Me.columnUSE_Count = MyBase.Columns("USE_Count")
            Me.columnUSE_BegMiles = MyBase.Columns("USE_BegMiles")
            Me.columnUSE_EndMiles = MyBase.Columns("USE_EndMiles")
            Me.columnUSE_TotMiles = MyBase.Columns("USE_TotMiles")
            Me.columnUSE_Team = MyBase.Columns("USE_Team")
            Me.columnUSE_UOF = MyBase.Columns("USE_UOF")
            Me.columnUSE_ReqMethod = MyBase.Columns("USE_ReqMethod")
            Me.columnUSE_Callout = MyBase.Columns("USE_Callout")
            Me.columnUSE_Warrant = MyBase.Columns("USE_Warrant")
            Me.columnUSE_WarrantNum = MyBase.Columns("USE_WarrantNum")
            Me.columnUSE_WarrantByk9 = MyBase.Columns("USE_WarrantByk9")
            Me.columnUSE_DutyStat = MyBase.Columns("USE_DutyStat")
            Me.columnUSE_GroundCond = MyBase.Columns("USE_GroundCond")
            Me.columnUSE_Weather1 = MyBase.Columns("USE_Weather1")
            Me.columnUSE_Weather2 = MyBase.Columns("USE_Weather2")
            Me.columnUSE_Temp = MyBase.Columns("USE_Temp")
            Me.columnUSE_Wind = MyBase.Columns("USE_Wind")
            Me.columnUSE_Arrests = MyBase.Columns("USE_Arrests")
            Me.columnUSE_NumArrests = MyBase.Columns("USE_NumArrests")
            Me.columnUSE_CompTime = MyBase.Columns("USE_CompTime")
            Me.columnUSE_UnCompTime = MyBase.Columns("USE_UnCompTime")
            Me.columnUSE_Narrative = MyBase.Columns("USE_Narrative")
            Me.columnUSE_ActPresent = MyBase.Columns("USE_ActPresent")
            Me.columnUSE_IsNew = MyBase.Columns("USE_IsNew")
            Me.columnUSE_Stamp = MyBase.Columns("USE_Stamp")
        End Sub

    End Class

End Class
