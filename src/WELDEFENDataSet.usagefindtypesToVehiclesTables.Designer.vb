Option Strict Off
Option Explicit On

Partial Public Class WELDEFENDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class usagefindtypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "usagefindtypesDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class usagetypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnUseType_Type As Global.System.Data.DataColumn

        Private columnUseType_Expl As Global.System.Data.DataColumn

        Private columnUseType_IsNew As Global.System.Data.DataColumn

        Private columnUseType_Stamp As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "usagetypes"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseType_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseType_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseType_ExplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseType_Expl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseType_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseType_IsNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UseType_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseType_Stamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As usagetypesRow
            Get
                Return CType(Me.Rows(index), usagetypesRow)
            End Get
        End Property

        Public Event usagetypesRowChanging As usagetypesRowChangeEventHandler

        Public Event usagetypesRowChanged As usagetypesRowChangeEventHandler

        Public Event usagetypesRowDeleting As usagetypesRowChangeEventHandler

        Public Event usagetypesRowDeleted As usagetypesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddusagetypesRow(ByVal row As usagetypesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddusagetypesRow(ByVal UseType_Type As String, ByVal UseType_Expl As String, ByVal UseType_IsNew As Boolean, ByVal UseType_Stamp As Date) As usagetypesRow
            Dim rowusagetypesRow As usagetypesRow = CType(Me.NewRow, usagetypesRow)
            Dim columnValuesArray() As Object = New Object() {UseType_Type, UseType_Expl, UseType_IsNew, UseType_Stamp}
            rowusagetypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowusagetypesRow)
            Return rowusagetypesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByUseType_Type(ByVal UseType_Type As String) As usagetypesRow
            Return CType(Me.Rows.Find(New Object() {UseType_Type}), usagetypesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As usagetypesDataTable = CType(MyBase.Clone, usagetypesDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New usagetypesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnUseType_Type = MyBase.Columns("UseType_Type")
            Me.columnUseType_Expl = MyBase.Columns("UseType_Expl")
            Me.columnUseType_IsNew = MyBase.Columns("UseType_IsNew")
            Me.columnUseType_Stamp = MyBase.Columns("UseType_Stamp")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnUseType_Type = New Global.System.Data.DataColumn("UseType_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseType_Type)
            Me.columnUseType_Expl = New Global.System.Data.DataColumn("UseType_Expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseType_Expl)
            Me.columnUseType_IsNew = New Global.System.Data.DataColumn("UseType_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseType_IsNew)
            Me.columnUseType_Stamp = New Global.System.Data.DataColumn("UseType_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseType_Stamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUseType_Type}, True))
            Me.columnUseType_Type.AllowDBNull = False
            Me.columnUseType_Type.Unique = True
            Me.columnUseType_Type.MaxLength = 50
            Me.columnUseType_Expl.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewusagetypesRow() As usagetypesRow
            Return CType(Me.NewRow, usagetypesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usagetypesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usagetypesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.usagetypesRowChangedEvent) Is Nothing) Then
                RaiseEvent usagetypesRowChanged(Me, New usagetypesRowChangeEvent(CType(e.Row, usagetypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.usagetypesRowChangingEvent) Is Nothing) Then
                RaiseEvent usagetypesRowChanging(Me, New usagetypesRowChangeEvent(CType(e.Row, usagetypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.usagetypesRowDeletedEvent) Is Nothing) Then
                RaiseEvent usagetypesRowDeleted(Me, New usagetypesRowChangeEvent(CType(e.Row, usagetypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.usagetypesRowDeletingEvent) Is Nothing) Then
                RaiseEvent usagetypesRowDeleting(Me, New usagetypesRowChangeEvent(CType(e.Row, usagetypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveusagetypesRow(ByVal row As usagetypesRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "usagetypesDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class vehiclesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnVEH_ID As Global.System.Data.DataColumn

        Private columnUSE_ID As Global.System.Data.DataColumn

        Private columnVEH_Owner As Global.System.Data.DataColumn

        Private columnVEH_OtherOperator As Global.System.Data.DataColumn

        Private columnVEH_LICnum As Global.System.Data.DataColumn

        Private columnVEH_LICstate As Global.System.Data.DataColumn

        Private columnVEH_LICyear As Global.System.Data.DataColumn

        Private columnVEH_LICtype As Global.System.Data.DataColumn

        Private columnVEH_Year As Global.System.Data.DataColumn

        Private columnVEH_Make As Global.System.Data.DataColumn

        Private columnVEH_Model As Global.System.Data.DataColumn

        Private columnVEH_Style As Global.System.Data.DataColumn

        Private columnVEH_VIN As Global.System.Data.DataColumn

        Private columnVEH_Color1 As Global.System.Data.DataColumn

        Private columnVEH_Color2 As Global.System.Data.DataColumn

        Private columnVEH_HasParent As Global.System.Data.DataColumn

        Private columnVEH_IsNew As Global.System.Data.DataColumn

        Private columnVEH_Stamp As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "vehicles"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Owner
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_OtherOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_OtherOperator
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_LICnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICnum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_LICstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICstate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_LICyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICyear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_LICtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_LICtype
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Year
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_MakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Make
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Model
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_StyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Style
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_VINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_VIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_Color1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Color1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_Color2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Color2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_HasParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_HasParent
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_IsNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VEH_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVEH_Stamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vehiclesRow
            Get
                Return CType(Me.Rows(index), vehiclesRow)
            End Get
        End Property

        Public Event vehiclesRowChanging As vehiclesRowChangeEventHandler

        Public Event vehiclesRowChanged As vehiclesRowChangeEventHandler

        Public Event vehiclesRowDeleting As vehiclesRowChangeEventHandler

        Public Event vehiclesRowDeleted As vehiclesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddvehiclesRow(ByVal row As vehiclesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddvehiclesRow(ByVal VEH_ID As String, ByVal parentUSEMainRowByusagevehicles As USEMainRow, ByVal VEH_Owner As String, ByVal VEH_OtherOperator As String, ByVal VEH_LICnum As String, ByVal VEH_LICstate As String, ByVal VEH_LICyear As String, ByVal VEH_LICtype As String, ByVal VEH_Year As String, ByVal VEH_Make As String, ByVal VEH_Model As String, ByVal VEH_Style As String, ByVal VEH_VIN As String, ByVal VEH_Color1 As String, ByVal VEH_Color2 As String, ByVal VEH_HasParent As Boolean, ByVal VEH_IsNew As Boolean, ByVal VEH_Stamp As Date) As vehiclesRow
            Dim rowvehiclesRow As vehiclesRow = CType(Me.NewRow, vehiclesRow)
            Dim columnValuesArray() As Object = New Object() {VEH_ID, Nothing, VEH_Owner, VEH_OtherOperator, VEH_LICnum, VEH_LICstate, VEH_LICyear, VEH_LICtype, VEH_Year, VEH_Make, VEH_Model, VEH_Style, VEH_VIN, VEH_Color1, VEH_Color2, VEH_HasParent, VEH_IsNew, VEH_Stamp}
            If (Not (parentUSEMainRowByusagevehicles) Is Nothing) Then
                columnValuesArray(1) = parentUSEMainRowByusagevehicles(0)
            End If
            rowvehiclesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvehiclesRow)
            Return rowvehiclesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByVEH_ID(ByVal VEH_ID As String) As vehiclesRow
            Return CType(Me.Rows.Find(New Object() {VEH_ID}), vehiclesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vehiclesDataTable = CType(MyBase.Clone, vehiclesDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vehiclesDataTable()
        End Function

    End Class

End Class
