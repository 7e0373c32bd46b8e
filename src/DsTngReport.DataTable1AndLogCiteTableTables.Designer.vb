Option Strict Off
Option Explicit On

Partial Public Class DsTngReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "DataTable1DataTable"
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
        
        Private Sub DataTable1DataTable_DataTable1RowChanging(ByVal sender As System.Object, ByVal e As DsTngReport.DataTable1RowChangeEvent) Handles Me.DataTable1RowChanging
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LogCiteTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnLog_Start As Global.System.Data.DataColumn
        
        Private columnLog_End As Global.System.Data.DataColumn
        
        Private columnLog_User As Global.System.Data.DataColumn
        
        Private columnLog_EntryType As Global.System.Data.DataColumn
        
        Private columnLog_Entry As Global.System.Data.DataColumn
        
        Private columnLog_Stamp As Global.System.Data.DataColumn
        
        Private columnLog_Location As Global.System.Data.DataColumn
        
        Private columnLog_TngExists As Global.System.Data.DataColumn
        
        Private columnLog_UseExists As Global.System.Data.DataColumn
        
        Private columnLog_Reference As Global.System.Data.DataColumn
        
        Private columnLog_TngNum As Global.System.Data.DataColumn
        
        Private columnLog_UseNum As Global.System.Data.DataColumn
        
        Private columnLog_VetNum As Global.System.Data.DataColumn
        
        Private columnLog_IsNew As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnLog_ID As Global.System.Data.DataColumn
        
        Private columnCite_Number As Global.System.Data.DataColumn
        
        Private columnCite_Charge As Global.System.Data.DataColumn
        
        Private columnCite_Type As Global.System.Data.DataColumn
        
        Private columnCite_Name As Global.System.Data.DataColumn
        
        Private columnCite_IdentNum As Global.System.Data.DataColumn
        
        Private columnCite_Date As Global.System.Data.DataColumn
        
        Private columnCite_Stamp As Global.System.Data.DataColumn
        
        Private columnCite_IsNew As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LogCiteTable"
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
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_EndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_End
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_EntryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_EntryType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_EntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Entry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_TngExistsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_TngExists
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_UseExistsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_UseExists
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_TngNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_TngNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_UseNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_UseNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_VetNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_VetNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_IsNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_IdentNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_IdentNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_Stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cite_IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCite_IsNew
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LogCiteTableRow
            Get
                Return CType(Me.Rows(index),LogCiteTableRow)
            End Get
        End Property
        
        Public Event LogCiteTableRowChanging As LogCiteTableRowChangeEventHandler
        
        Public Event LogCiteTableRowChanged As LogCiteTableRowChangeEventHandler
        
        Public Event LogCiteTableRowDeleting As LogCiteTableRowChangeEventHandler
        
        Public Event LogCiteTableRowDeleted As LogCiteTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLogCiteTableRow(ByVal row As LogCiteTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLogCiteTableRow( _
                    ByVal Expr1 As String,  _
                    ByVal Log_Start As Date,  _
                    ByVal Log_End As Date,  _
                    ByVal Log_User As String,  _
                    ByVal Log_EntryType As String,  _
                    ByVal Log_Entry As String,  _
                    ByVal Log_Stamp As Date,  _
                    ByVal Log_Location As String,  _
                    ByVal Log_TngExists As Boolean,  _
                    ByVal Log_UseExists As Boolean,  _
                    ByVal Log_Reference As String,  _
                    ByVal Log_TngNum As String,  _
                    ByVal Log_UseNum As String,  _
                    ByVal Log_VetNum As String,  _
                    ByVal Log_IsNew As Boolean,  _
                    ByVal Expr2 As String,  _
                    ByVal Log_ID As String,  _
                    ByVal Cite_Number As String,  _
                    ByVal Cite_Charge As String,  _
                    ByVal Cite_Type As String,  _
                    ByVal Cite_Name As String,  _
                    ByVal Cite_IdentNum As String,  _
                    ByVal Cite_Date As Date,  _
                    ByVal Cite_Stamp As Date,  _
                    ByVal Cite_IsNew As Boolean) As LogCiteTableRow
            Dim rowLogCiteTableRow As LogCiteTableRow = CType(Me.NewRow,LogCiteTableRow)
            Dim columnValuesArray() As Object = New Object() {Expr1, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_TngExists, Log_UseExists, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum, Log_IsNew, Expr2, Log_ID, Cite_Number, Cite_Charge, Cite_Type, Cite_Name, Cite_IdentNum, Cite_Date, Cite_Stamp, Cite_IsNew}
            rowLogCiteTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLogCiteTableRow)
            Return rowLogCiteTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LogCiteTableDataTable = CType(MyBase.Clone,LogCiteTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LogCiteTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnLog_Start = MyBase.Columns("Log_Start")
            Me.columnLog_End = MyBase.Columns("Log_End")
            Me.columnLog_User = MyBase.Columns("Log_User")
            Me.columnLog_EntryType = MyBase.Columns("Log_EntryType")
            Me.columnLog_Entry = MyBase.Columns("Log_Entry")
            Me.columnLog_Stamp = MyBase.Columns("Log_Stamp")
            Me.columnLog_Location = MyBase.Columns("Log_Location")
            Me.columnLog_TngExists = MyBase.Columns("Log_TngExists")
            Me.columnLog_UseExists = MyBase.Columns("Log_UseExists")
            Me.columnLog_Reference = MyBase.Columns("Log_Reference")
            Me.columnLog_TngNum = MyBase.Columns("Log_TngNum")
            Me.columnLog_UseNum = MyBase.Columns("Log_UseNum")
            Me.columnLog_VetNum = MyBase.Columns("Log_VetNum")
            Me.columnLog_IsNew = MyBase.Columns("Log_IsNew")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnLog_ID = MyBase.Columns("Log_ID")
            Me.columnCite_Number = MyBase.Columns("Cite_Number")
            Me.columnCite_Charge = MyBase.Columns("Cite_Charge")
            Me.columnCite_Type = MyBase.Columns("Cite_Type")
            Me.columnCite_Name = MyBase.Columns("Cite_Name")
            Me.columnCite_IdentNum = MyBase.Columns("Cite_IdentNum")
            Me.columnCite_Date = MyBase.Columns("Cite_Date")
            Me.columnCite_Stamp = MyBase.Columns("Cite_Stamp")
            Me.columnCite_IsNew = MyBase.Columns("Cite_IsNew")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnLog_Start = New Global.System.Data.DataColumn("Log_Start", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Start)
            Me.columnLog_End = New Global.System.Data.DataColumn("Log_End", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_End)
            Me.columnLog_User = New Global.System.Data.DataColumn("Log_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_User)
            Me.columnLog_EntryType = New Global.System.Data.DataColumn("Log_EntryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_EntryType)
            Me.columnLog_Entry = New Global.System.Data.DataColumn("Log_Entry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Entry)
            Me.columnLog_Stamp = New Global.System.Data.DataColumn("Log_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Stamp)
            Me.columnLog_Location = New Global.System.Data.DataColumn("Log_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Location)
            Me.columnLog_TngExists = New Global.System.Data.DataColumn("Log_TngExists", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_TngExists)
            Me.columnLog_UseExists = New Global.System.Data.DataColumn("Log_UseExists", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_UseExists)
            Me.columnLog_Reference = New Global.System.Data.DataColumn("Log_Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_Reference)
            Me.columnLog_TngNum = New Global.System.Data.DataColumn("Log_TngNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_TngNum)
            Me.columnLog_UseNum = New Global.System.Data.DataColumn("Log_UseNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_UseNum)
            Me.columnLog_VetNum = New Global.System.Data.DataColumn("Log_VetNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_VetNum)
            Me.columnLog_IsNew = New Global.System.Data.DataColumn("Log_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_IsNew)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnLog_ID = New Global.System.Data.DataColumn("Log_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLog_ID)
            Me.columnCite_Number = New Global.System.Data.DataColumn("Cite_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Number)
            Me.columnCite_Charge = New Global.System.Data.DataColumn("Cite_Charge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Charge)
            Me.columnCite_Type = New Global.System.Data.DataColumn("Cite_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Type)
            Me.columnCite_Name = New Global.System.Data.DataColumn("Cite_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Name)
            Me.columnCite_IdentNum = New Global.System.Data.DataColumn("Cite_IdentNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_IdentNum)
            Me.columnCite_Date = New Global.System.Data.DataColumn("Cite_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Date)
            Me.columnCite_Stamp = New Global.System.Data.DataColumn("Cite_Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_Stamp)
            Me.columnCite_IsNew = New Global.System.Data.DataColumn("Cite_IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCite_IsNew)
            Me.columnExpr1.MaxLength = 50
            Me.columnLog_User.MaxLength = 35
            Me.columnLog_EntryType.MaxLength = 25
            Me.columnLog_Entry.MaxLength = 150
            Me.columnLog_Location.MaxLength = 50
            Me.columnLog_Reference.MaxLength = 25
            Me.columnLog_TngNum.MaxLength = 50
            Me.columnLog_UseNum.MaxLength = 50
            Me.columnLog_VetNum.MaxLength = 50
            Me.columnExpr2.MaxLength = 50
            Me.columnLog_ID.MaxLength = 50
            Me.columnCite_Number.MaxLength = 20
            Me.columnCite_Charge.MaxLength = 50
            Me.columnCite_Type.MaxLength = 20
            Me.columnCite_Name.MaxLength = 50
            Me.columnCite_IdentNum.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLogCiteTableRow() As LogCiteTableRow
            Return CType(Me.NewRow,LogCiteTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LogCiteTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LogCiteTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LogCiteTableRowChangedEvent) Is Nothing) Then
                RaiseEvent LogCiteTableRowChanged(Me, New LogCiteTableRowChangeEvent(CType(e.Row,LogCiteTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LogCiteTableRowChangingEvent) Is Nothing) Then
                RaiseEvent LogCiteTableRowChanging(Me, New LogCiteTableRowChangeEvent(CType(e.Row,LogCiteTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LogCiteTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent LogCiteTableRowDeleted(Me, New LogCiteTableRowChangeEvent(CType(e.Row,LogCiteTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LogCiteTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent LogCiteTableRowDeleting(Me, New LogCiteTableRowChangeEvent(CType(e.Row,LogCiteTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLogCiteTableRow(ByVal row As LogCiteTableRow)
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
            attribute2.FixedValue = "LogCiteTableDataTable"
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
    
End Class
