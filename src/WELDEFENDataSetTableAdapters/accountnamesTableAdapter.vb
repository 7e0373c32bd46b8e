' Reads and writes the accountnames table of an OLE DB database for the typed WELDEFENDataSet. One
' connection, one data adapter and a single SELECT command are created lazily on first use and all
' share that connection. The Connection setter repoints all of them at once. Fill and GetData load
' rows through the SELECT, and the table-based Update overloads push row changes through the
' adapter's INSERT, UPDATE and DELETE commands. The value-based Insert, Update and Delete fill
' those same commands' positional parameters and run them directly; UPDATE and DELETE match on
' every original column value, so a row changed elsewhere since it was read is left alone and the
' call returns 0.
Namespace WELDEFENDataSetTableAdapters

''' <summary>
''' Component that a form or data source can host. It holds no row data itself, only the connection,
''' adapter and command objects. Every public method works on the caller's accountnamesDataTable,
''' WELDEFENDataSet or rows, or on plain values.
''' </summary>
<System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 System.ComponentModel.DataObject(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class accountnamesTableAdapter
   Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

   ''' <summary>
   ''' Carries the table mapping and the INSERT, UPDATE and DELETE commands. It stays Nothing until
   ''' the Adapter property first builds it. Its SelectCommand is assigned only by Fill and GetData.
   ''' </summary>
   Private WithEvents _adapter As OleDb.OleDbDataAdapter
   ''' <summary>
   ''' Connection shared by every command of this component. It is Nothing until first read through
   ''' Connection or replaced through its setter.
   ''' </summary>
   Private _connection As OleDb.OleDbConnection
   ''' <summary>
   ''' Query commands, here a single SELECT at index 0. The array is built on first read of
   ''' CommandCollection.
   ''' </summary>
   Private _commandCollection() As OleDb.OleDbCommand
   ''' <summary>
   ''' Whether Fill empties the target table first. The field starts False, but the constructor
   ''' turns it on.
   ''' </summary>
   Private _clearBeforeFill As Boolean

#End Region

#Region " Constructors "

   <System.Diagnostics.DebuggerNonUserCode()> _
   Public Sub New()

      ' Only the base Component constructor runs here. No connection, adapter or command exists
      ' until a member first reads one of the lazy properties.
      MyBase.New()

      ' Goes through the property so a new instance clears the table on each Fill. Without this
      ' line, repeated Fill calls would add rows to what the table already holds.
      ClearBeforeFill = True

   End Sub
#End Region

#Region " Properties "

   <System.Diagnostics.DebuggerNonUserCode()> _
   Private ReadOnly Property Adapter() As OleDb.OleDbDataAdapter
      Get
         ' Builds the adapter and all three change commands on first access. Because InitAdapter
         ' reads Me.Connection, any member that touches Adapter also ends up creating the
         ' connection.
         If _adapter Is Nothing Then
            InitAdapter()
         End If
         Return _adapter
      End Get
   End Property

   <System.Diagnostics.DebuggerNonUserCode()> _
   Friend Property Connection() As OleDb.OleDbConnection
      Get
         ' On first read the connection is created from the settings string but not opened. The
         ' methods below open it only for the span of a call, or leave that to the adapter.
         If _connection Is Nothing Then
            InitConnection()
         End If
         Return _connection
      End Get
      Set(ByVal Value As OleDb.OleDbConnection)
         ' The field is stored before Adapter is touched. If the adapter does not exist yet,
         ' InitAdapter reads Me.Connection and picks up this new value, and the assignments below
         ' then set the same value again.
         _connection = Value
         If Not Adapter.InsertCommand Is Nothing Then
            Adapter.InsertCommand.Connection = Value
         End If
         If Not Adapter.DeleteCommand Is Nothing Then
            Adapter.DeleteCommand.Connection = Value
         End If
         If Not Adapter.UpdateCommand Is Nothing Then
            Adapter.UpdateCommand.Connection = Value
         End If
         ' Reading CommandCollection here builds the SELECT if needed, and that SELECT also takes
         ' its connection from the field just set. The Nothing check skips any empty slot.
         Dim i As Integer = 0
         Do While i < CommandCollection.Length
            If Not CommandCollection(i) Is Nothing Then
               CType(CommandCollection(i), OleDb.OleDbCommand).Connection = Value
            End If
            i = i + 1
         Loop
      End Set
   End Property

   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected ReadOnly Property CommandCollection() As OleDb.OleDbCommand()
      Get
         ' Built once and then reused, so any change made to the SELECT command object stays in
         ' effect for later Fill and GetData calls.
         If _commandCollection Is Nothing Then
            InitCommandCollection()
         End If
         Return _commandCollection
      End Get
   End Property

   ''' <summary>
   ''' A caller can turn this off to have Fill add loaded rows to those already in the table,
   ''' instead of starting from an empty table.
   ''' </summary>
   <System.Diagnostics.DebuggerNonUserCode()> _
   Public Property ClearBeforeFill() As Boolean
      Get
         Return _clearBeforeFill
      End Get
      Set(ByVal Value As Boolean)
         _clearBeforeFill = Value
      End Set
   End Property

#End Region

#Region " Methods "

   <System.Diagnostics.DebuggerNonUserCode()> _
      Private Sub InitAdapter()
      ' Creates the adapter and its change commands. OLE DB binds parameters by position to the ?
      ' marks in the command text, so each command's Add order must follow its marks exactly. The
      ' value-based methods below also address these parameters by index.
      _adapter = New OleDb.OleDbDataAdapter()
      ' Routes the first result set, which the adapter names "Table", into the typed accountnames
      ' table, with each of the seven columns mapped to the same name.
      Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
      tableMapping.SourceTable = "Table"
      tableMapping.DataSetTable = "accountnames"
      tableMapping.ColumnMappings.Add("accountname", "accountname")
      tableMapping.ColumnMappings.Add("pass", "pass")
      tableMapping.ColumnMappings.Add("level", "level")
      tableMapping.ColumnMappings.Add("personsname", "personsname")
      tableMapping.ColumnMappings.Add("lastlog", "lastlog")
      tableMapping.ColumnMappings.Add("k9", "k9")
      tableMapping.ColumnMappings.Add("teamtype", "teamtype")
      _adapter.TableMappings.Add(tableMapping)
      ' DELETE matches the row on accountname and on every other original value. Each other column
      ' uses two markers: an IsNull flag and the value. With flag 1 the clause reduces to column
      ' IS NULL, and with flag 0 it needs column = value. The pair is needed because column = NULL
      ' is never true in SQL, so a NULL original could not otherwise match.
      _adapter.DeleteCommand = New OleDb.OleDbCommand()
      _adapter.DeleteCommand.Connection = Me.Connection
      _adapter.DeleteCommand.CommandText = "DELETE FROM `accountnames` WHERE ((`accountname` = ?) AND ((? = 1 AND `pass` IS " & _
          "NULL) OR (`pass` = ?)) AND ((? = 1 AND `level` IS NULL) OR (`level` = ?)) AND ((" & _
          "? = 1 AND `personsname` IS NULL) OR (`personsname` = ?)) AND ((? = 1 AND `lastlo" & _
          "g` IS NULL) OR (`lastlog` = ?)) AND ((? = 1 AND `k9` IS NULL) OR (`k9` = ?)) AND " & _
          "((? = 1 AND `teamtype` IS NULL) OR (`teamtype` = ?)))"
      _adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
      ' Thirteen parameters follow the thirteen ? marks: the key, then a flag/value pair for each
      ' of the six other columns. All read the Original row version, so a row edited in memory is
      ' still found by the values it was loaded with.
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_accountname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "accountname", System.Data.DataRowVersion.Original, False, Nothing))
      ' The IsNull parameters have source column null mapping turned on. When the adapter runs
      ' this command for a row, it sets them to 1 when the original value is DBNull and to 0
      ' otherwise. The value-based Delete and Update set them by hand instead.
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("IsNull_pass", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "pass", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_pass", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "pass", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("IsNull_level", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "level", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_level", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "level", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("IsNull_personsname", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "personsname", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_personsname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "personsname", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("IsNull_lastlog", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "lastlog", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_lastlog", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "lastlog", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_k9", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "k9", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_k9", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "k9", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_teamtype", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "teamtype", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_teamtype", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "teamtype", System.Data.DataRowVersion.Original, False, Nothing))
      ' INSERT writes all seven columns from the row's Current version, in column order, so a
      ' DBNull in the row reaches the database as NULL.
      _adapter.InsertCommand = New OleDb.OleDbCommand()
      _adapter.InsertCommand.Connection = Me.Connection
      _adapter.InsertCommand.CommandText = "INSERT INTO `accountnames` (`accountname`, `pass`, `level`, `personsname`, `lastl" & _
          "og`, `k9`, `teamtype`) VALUES (?, ?, ?, ?, ?, ?, ?)"
      _adapter.InsertCommand.CommandType = System.Data.CommandType.Text
      _adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("accountname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "accountname", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("pass", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "pass", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("level", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "level", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("personsname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "personsname", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("lastlog", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "lastlog", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("k9", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "k9", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("teamtype", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "teamtype", System.Data.DataRowVersion.Current, False, Nothing))
      ' UPDATE sets all seven columns, accountname included, then finds the target row with the
      ' same original-value match as DELETE. Its 20 parameters are the seven Current values at
      ' indices 0 to 6, followed by the thirteen Original key, flag and value parameters at 7 to
      ' 19.
      _adapter.UpdateCommand = New OleDb.OleDbCommand()
      _adapter.UpdateCommand.Connection = Me.Connection
      _adapter.UpdateCommand.CommandText = "UPDATE `accountnames` SET `accountname` = ?, `pass` = ?, `level` = ?, `personsnam" & _
          "e` = ?, `lastlog` = ?, `k9` = ?, `teamtype` = ? WHERE ((`accountname` = ?) AND ((" & _
          "? = 1 AND `pass` IS NULL) OR (`pass` = ?)) AND ((? = 1 AND `level` IS NULL) OR (" & _
          "`level` = ?)) AND ((? = 1 AND `personsname` IS NULL) OR (`personsname` = ?)) AND" & _
          " ((? = 1 AND `lastlog` IS NULL) OR (`lastlog` = ?)) AND ((? = 1 AND `k9` IS NULL" & _
          ") OR (`k9` = ?)) AND ((? = 1 AND `teamtype` IS NULL) OR (`teamtype` = ?)))"
      _adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("accountname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "accountname", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("pass", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "pass", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("level", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "level", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("personsname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "personsname", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("lastlog", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "lastlog", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("k9", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "k9", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("teamtype", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "teamtype", System.Data.DataRowVersion.Current, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_accountname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "accountname", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_pass", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "pass", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pass", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "pass", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_level", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "level", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_level", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "level", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_personsname", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "personsname", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_personsname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "personsname", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_lastlog", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "lastlog", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_lastlog", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "lastlog", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_k9", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "k9", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_k9", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "k9", System.Data.DataRowVersion.Original, False, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_teamtype", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "teamtype", System.Data.DataRowVersion.Original, True, Nothing))
      _adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_teamtype", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "teamtype", System.Data.DataRowVersion.Original, False, Nothing))
   End Sub

   <System.Diagnostics.DebuggerNonUserCode()> _
   Private Sub InitConnection()
      ' The connection string is read from the application settings once, when the connection is
      ' created. Changing the setting afterwards does not alter a connection already built here.
      _connection = New OleDb.OleDbConnection()
      _connection.ConnectionString = My.MySettings.Default.WELDEFENConnectionString
   End Sub

   <System.Diagnostics.DebuggerNonUserCode()> _
   Private Sub InitCommandCollection()
      ' OleDbCommand(0) {} declares an upper bound of 0, so the array holds exactly one command.
      _commandCollection = New OleDb.OleDbCommand(0) {}
      _commandCollection(0) = New OleDb.OleDbCommand()
      _commandCollection(0).Connection = Me.Connection
      ' Unfiltered SELECT of the seven columns, in the same order as the table mapping.
      _commandCollection(0).CommandText = "SELECT accountname, pass, [level], personsname, lastlog, k9, teamtype FROM accoun" & _
          "tnames"
      _commandCollection(0).CommandType = System.Data.CommandType.Text
   End Sub

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)> _
   Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.accountnamesDataTable) As Integer
      ' The SELECT is attached here rather than in InitAdapter, so Fill and GetData are the only
      ' paths that set it.
      Me.Adapter.SelectCommand = Me.CommandCollection(0)
      If (Me.ClearBeforeFill = True) Then
         ' Removes existing rows first when ClearBeforeFill is on. With it off, the loaded rows
         ' are added to the ones already present.
         dataTable.Clear()
      End If
      ' The adapter opens the connection if it is closed and closes it again afterwards. The count
      ' returned is the number of rows added or refreshed in the table, which is 0 for an empty
      ' accountnames table.
      Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
      Return returnValue
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
   Public Overloads Overridable Function GetData() As WELDEFENDataSet.accountnamesDataTable
      Me.Adapter.SelectCommand = Me.CommandCollection(0)
      ' A fresh table is used here, so ClearBeforeFill has no effect and the caller's existing
      ' tables are untouched. The row count from Fill is discarded.
      Dim dataTable As WELDEFENDataSet.accountnamesDataTable = New WELDEFENDataSet.accountnamesDataTable()
      Me.Adapter.Fill(dataTable)
      Return dataTable
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.accountnamesDataTable) As Integer
      ' Sends each Added, Modified or Deleted row of the table through the matching INSERT, UPDATE
      ' or DELETE command and returns the total rows affected. Unchanged rows are skipped.
      Return Me.Adapter.Update(dataTable)
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   Public Overloads Overridable Function Update(ByVal dataSet As WELDEFENDataSet) As Integer
      ' Works only on the dataset table named accountnames; changes in other tables of the dataset
      ' are not sent.
      Return Me.Adapter.Update(dataSet, "accountnames")
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
      ' Wraps the single row in a one-element array so it goes through the adapter's array
      ' overload.
      Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
      ' Each row is sent according to its own RowState, using the Original and Current versions
      ' that the command parameters name.
      Return Me.Adapter.Update(dataRows)
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, True)> _
   Public Overloads Overridable Function Delete(ByVal Original_accountname As String, ByVal Original_pass As String, ByVal Original_level As System.Nullable(Of Integer), ByVal Original_personsname As String, ByVal Original_lastlog As System.Nullable(Of Date), ByVal Original_k9 As String, ByVal Original_teamtype As String) As Integer
      ' Deletes by value rather than through a DataRow: each argument is the value the caller last
      ' read. A Nothing string or an empty Nullable becomes flag 1 and DBNull, which matches a
      ' NULL column. For example, Original_level = 3 sets parameter 3 to 0 and parameter 4 to 3,
      ' so the clause needs level = 3. The account name has no flag, so Nothing for it binds
      ' DBNull to a plain equality test, which SQL never treats as true.
      If (Original_accountname Is Nothing) Then
         Me.Adapter.DeleteCommand.Parameters(0).Value = System.DBNull.Value
      Else
         Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_accountname, String)
      End If
      If (Original_pass Is Nothing) Then
         Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
         Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
      Else
         Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
         Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_pass, String)
      End If
      ' Nullable arguments test HasValue instead of Nothing, so the branches are reversed: having
      ' a value gives flag 0.
      If (Original_level.HasValue = True) Then
         Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
         Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_level.Value, Integer)
      Else
         Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
         Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
      End If
      If (Original_personsname Is Nothing) Then
         Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
         Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
      Else
         Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
         Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_personsname, String)
      End If
      If (Original_lastlog.HasValue = True) Then
         Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
         Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_lastlog.Value, Date)
      Else
         Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
         Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
      End If
      If (Original_k9 Is Nothing) Then
         Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
         Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
      Else
         Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
         Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_k9, String)
      End If
      If (Original_teamtype Is Nothing) Then
         Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
         Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
      Else
         Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
         Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_teamtype, String)
      End If
      ' The state is saved before opening so the Finally block can restore it. A connection that
      ' was Closed is closed again even if the command throws, while one that was in any other
      ' state is left as is.
      Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
      ' And-ing with Open tests the Open bit alone, so the connection is opened only when that bit
      ' is not already set.
      If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open) _
                  <> System.Data.ConnectionState.Open) Then
         Me.Adapter.DeleteCommand.Connection.Open()
      End If
      Try
         ' Returns the number of rows that matched every given value and were deleted. The result
         ' is 0 when no row currently holds all of those values.
         Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
         Return returnValue
      Finally
         If (previousConnectionState = System.Data.ConnectionState.Closed) Then
            Me.Adapter.DeleteCommand.Connection.Close()
         End If
      End Try
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, True)> _
   Public Overloads Overridable Function Insert(ByVal accountname As String, ByVal pass As String, ByVal level As System.Nullable(Of Integer), ByVal personsname As String, ByVal lastlog As System.Nullable(Of Date), ByVal k9 As String, ByVal teamtype As String) As Integer
      ' Each Nothing string or empty Nullable is bound as DBNull, so that column is written as
      ' NULL. Indices 0 to 6 follow the column order of the INSERT text.
      If (accountname Is Nothing) Then
         Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
      Else
         Me.Adapter.InsertCommand.Parameters(0).Value = CType(accountname, String)
      End If
      If (pass Is Nothing) Then
         Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
      Else
         Me.Adapter.InsertCommand.Parameters(1).Value = CType(pass, String)
      End If
      ' level and lastlog use HasValue, so an empty Nullable is written as NULL rather than as 0
      ' or a default date.
      If (level.HasValue = True) Then
         Me.Adapter.InsertCommand.Parameters(2).Value = CType(level.Value, Integer)
      Else
         Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
      End If
      If (personsname Is Nothing) Then
         Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
      Else
         Me.Adapter.InsertCommand.Parameters(3).Value = CType(personsname, String)
      End If
      If (lastlog.HasValue = True) Then
         Me.Adapter.InsertCommand.Parameters(4).Value = CType(lastlog.Value, Date)
      Else
         Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
      End If
      If (k9 Is Nothing) Then
         Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
      Else
         Me.Adapter.InsertCommand.Parameters(5).Value = CType(k9, String)
      End If
      If (teamtype Is Nothing) Then
         Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
      Else
         Me.Adapter.InsertCommand.Parameters(6).Value = CType(teamtype, String)
      End If
      ' Uses the same open-if-needed and restore-on-exit handling as Delete.
      Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
      If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open) _
                  <> System.Data.ConnectionState.Open) Then
         Me.Adapter.InsertCommand.Connection.Open()
      End If
      Try
         ' Any database error propagates as an exception from ExecuteNonQuery, after the Finally
         ' block has put the connection back in its earlier state.
         Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
         Return returnValue
      Finally
         If (previousConnectionState = System.Data.ConnectionState.Closed) Then
            Me.Adapter.InsertCommand.Connection.Close()
         End If
      End Try
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
   Public Overloads Overridable Function Update(ByVal accountname As String, ByVal pass As String, ByVal level As System.Nullable(Of Integer), ByVal personsname As String, ByVal lastlog As System.Nullable(Of Date), ByVal k9 As String, ByVal teamtype As String, ByVal Original_accountname As String, ByVal Original_pass As String, ByVal Original_level As System.Nullable(Of Integer), ByVal Original_personsname As String, ByVal Original_lastlog As System.Nullable(Of Date), ByVal Original_k9 As String, ByVal Original_teamtype As String) As Integer
      ' Binds the new values to indices 0 to 6 exactly as Insert does, then binds the original
      ' values to 7 to 19 as Delete binds its 0 to 12, offset by 7. Example: changing level from 2
      ' to 5, with other values unchanged, passes level = 5 and Original_level = 2. Parameter 2
      ' gets 5, parameter 10 gets 0 and parameter 11 gets 2.
      If (accountname Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(0).Value = CType(accountname, String)
      End If
      If (pass Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(1).Value = CType(pass, String)
      End If
      If (level.HasValue = True) Then
         Me.Adapter.UpdateCommand.Parameters(2).Value = CType(level.Value, Integer)
      Else
         Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
      End If
      If (personsname Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(3).Value = CType(personsname, String)
      End If
      If (lastlog.HasValue = True) Then
         Me.Adapter.UpdateCommand.Parameters(4).Value = CType(lastlog.Value, Date)
      Else
         Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
      End If
      If (k9 Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(5).Value = CType(k9, String)
      End If
      If (teamtype Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(6).Value = CType(teamtype, String)
      End If
      ' The original account name has no null flag, so passing Nothing here binds DBNull to a
      ' plain equality test.
      If (Original_accountname Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_accountname, String)
      End If
      If (Original_pass Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1, Object)
         Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0, Object)
         Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_pass, String)
      End If
      If (Original_level.HasValue = True) Then
         Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0, Object)
         Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_level.Value, Integer)
      Else
         Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1, Object)
         Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
      End If
      If (Original_personsname Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1, Object)
         Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0, Object)
         Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_personsname, String)
      End If
      If (Original_lastlog.HasValue = True) Then
         Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0, Object)
         Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_lastlog.Value, Date)
      Else
         Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1, Object)
         Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
      End If
      If (Original_k9 Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1, Object)
         Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0, Object)
         Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_k9, String)
      End If
      If (Original_teamtype Is Nothing) Then
         Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1, Object)
         Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
      Else
         Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0, Object)
         Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_teamtype, String)
      End If
      ' Uses the same connection handling as Delete. A result of 0 means that no row currently
      ' holds all of the original values.
      Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
      If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open) _
                  <> System.Data.ConnectionState.Open) Then
         Me.Adapter.UpdateCommand.Connection.Open()
      End If
      Try
         Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
         Return returnValue
      Finally
         If (previousConnectionState = System.Data.ConnectionState.Closed) Then
            Me.Adapter.UpdateCommand.Connection.Close()
         End If
      End Try
   End Function

   <System.Diagnostics.DebuggerNonUserCode()> _
   <System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
   <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
   Public Overloads Overridable Function Update(ByVal pass As String, ByVal level As System.Nullable(Of Integer), ByVal personsname As String, ByVal lastlog As System.Nullable(Of Date), ByVal k9 As String, ByVal teamtype As String, ByVal Original_accountname As String, ByVal Original_pass As String, ByVal Original_level As System.Nullable(Of Integer), ByVal Original_personsname As String, ByVal Original_lastlog As System.Nullable(Of Date), ByVal Original_k9 As String, ByVal Original_teamtype As String) As Integer
      ' Overload for callers that keep the account name: it passes Original_accountname as the new
      ' accountname too. The key column is written back with its own value, while the other six
      ' columns take the new values.
      Return Me.Update(Original_accountname, pass, level, personsname, lastlog, k9, teamtype, Original_accountname, Original_pass, Original_level, Original_personsname, Original_lastlog, Original_k9, Original_teamtype)
   End Function

#End Region

End Class

End Namespace
