Namespace K9ExpenseDataSetTableAdapters
    
    '''<summary>
    '''Reads and writes tblTypes (K9Expense.mdb), the expense categories.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblTypesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created lazily by the Adapter getter. It carries the column mapping, the three change
        ''' statements and the RowUpdated subscription to takeAutoNumber. Fill assigns its select
        ''' command just before use.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Shared by every command this class builds, so replacing it through Connection moves all
        ''' of them together. Fill and Update leave it in whatever open or closed state they found
        ''' it, because the data adapter closes only connections it opened itself.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' A one-entry array whose slot 0 is the full-table select. It is created on first access
        ''' through CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Without the constructor this field would default to false. The constructor turns it on,
        ''' so a fresh adapter clears the target table on every Fill.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' The constructor sets ClearBeforeFill and nothing else. The connection, the adapter and
        ''' the query are built lazily the first time a member reaches for them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' The first read calls InitAdapter, and every later read returns the same instance. As a
        ''' result, the RowUpdated handler is attached exactly once per component.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning a connection stores it first and then pushes it to the delete, insert, update
        ''' and select commands. The field must be set before Adapter is read, because that read may
        ''' run InitAdapter, which takes its connection from this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks every entry of CommandCollection. That array holds only the select, so the
                ' loop repoints the one query alongside the three change statements.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Lazy getter: InitCommandCollection runs on the first read, so the Connection setter can
        ''' always iterate the array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' If set to false before Fill, the rows already in the tblTypes table survive and the
        ''' freshly read rows are loaded alongside them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            ' Subscribes takeAutoNumber to RowUpdated, which the data adapter raises after it
            ' sends each row's statement during Update. The handler therefore sees every inserted,
            ' updated and deleted row in turn. Both Update overloads reach the adapter through the
            ' lazy getter, so the subscription is always in place before any row is sent.
            AddHandler Me._adapter.RowUpdated, AddressOf takeAutoNumber
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' "Table" is the name the data adapter gives the first result set. The mapping directs
            ' it into the dataset table tblTypes, with each of the ten columns mapped to the same
            ' name. Update relies on this mapping to find the column values for each parameter.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblTypes"
            tableMapping.ColumnMappings.Add("TYPE_ID", "TYPE_ID")
            tableMapping.ColumnMappings.Add("TYPE_Type", "TYPE_Type")
            tableMapping.ColumnMappings.Add("TYPE_Expl", "TYPE_Expl")
            tableMapping.ColumnMappings.Add("TYPE_Veh", "TYPE_Veh")
            tableMapping.ColumnMappings.Add("TYPE_LineItem", "TYPE_LineItem")
            tableMapping.ColumnMappings.Add("TYPE_BudgetStart", "TYPE_BudgetStart")
            tableMapping.ColumnMappings.Add("TYPE_BudgetStartDate", "TYPE_BudgetStartDate")
            tableMapping.ColumnMappings.Add("TYPE_BudgetEndStart", "TYPE_BudgetEndStart")
            tableMapping.ColumnMappings.Add("TYPE_Active", "TYPE_Active")
            tableMapping.ColumnMappings.Add("TYPE_IncOrExp", "TYPE_IncOrExp")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Parameters are positional under OleDb: the order of each Parameters.Add call, not
            ' the parameter name, decides which ? it fills. Reordering either side breaks the
            ' binding.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblTypes` WHERE (`TYPE_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The ID is taken from the row's Original version, which a deleted row still carries
            ' even though its current values are gone.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TYPE_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' TYPE_ID is not in the column list, so a new row's in-memory ID is never written by
            ' the insert. The nine markers take the nine parameters below in order.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblTypes` (`TYPE_Type`, `TYPE_Expl`, `TYPE_Veh`, `TYPE_LineItem`, `TYPE_BudgetStart`, `" & _
                "TYPE_BudgetStartDate`, `TYPE_BudgetEndStart`, `TYPE_Active`, `TYPE_IncOrExp`) VALUES (?, ?, ?, ?, ?," & _
                " ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Expl", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Expl", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Veh", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Veh", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_LineItem", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_LineItem", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' TYPE_BudgetStart travels as a single-precision value, and the next two columns
            ' travel as OleDb dates. The OleDbType on each parameter fixes how the row's value is
            ' converted before it is sent.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_BudgetStart", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_BudgetStart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_BudgetStartDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_BudgetStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_BudgetEndStart", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_BudgetEndStart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Active", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Active", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_IncOrExp", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_IncOrExp", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The statement has ten markers: nine SET values from the row's Current version, then
            ' the key for the WHERE clause. They match the ten Parameters.Add calls below one for
            ' one.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tblTypes` SET `TYPE_Type` = ?, `TYPE_Expl` = ?, `TYPE_Veh` = ?, `TYPE_LineItem` = ?, `TYPE_B" & _
                "udgetStart` = ?, `TYPE_BudgetStartDate` = ?, `TYPE_BudgetEndStart` = ?, `TYPE_Active` = ?, `TYPE_Inc" & _
                "OrExp` = ? WHERE (`TYPE_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Expl", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Expl", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Veh", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Veh", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_LineItem", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_LineItem", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_BudgetStart", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_BudgetStart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_BudgetStartDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_BudgetStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_BudgetEndStart", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_BudgetEndStart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_Active", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_Active", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_IncOrExp", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_IncOrExp", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The key comes from the Original version, so the statement updates the record the row
            ' was loaded from even if TYPE_ID was changed in memory. When no record matches, the
            ' data adapter raises a concurrency error.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TYPE_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' The connection string comes from the application settings and is read only when a
            ' connection is first created.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.K9ExpenseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' The bound of 0 makes a single-slot array holding the full-table select.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT TYPE_ID, TYPE_Type, TYPE_Expl, TYPE_Veh, TYPE_LineItem, TYPE_BudgetStart, TYPE_BudgetStartDat" & _
                "e, TYPE_BudgetEndStart, TYPE_Active, TYPE_IncOrExp FROM tblTypes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As K9ExpenseDataSet.tblTypesDataTable) As Integer
            ' The adapter has no select command until this point, because InitAdapter sets only
            ' the delete, insert and update statements. Assigning it on every call ensures the
            ' data adapter always has a query to fill from.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns how many rows the data adapter added or refreshed. For example, with
            ' ClearBeforeFill true and 7 records in tblTypes, the table ends with 7 rows and the
            ' call returns 7.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As K9ExpenseDataSet.tblTypesDataTable) As Integer
            ' Sends every Added, Modified and Deleted row of the table through the insert, update
            ' or delete statement and skips Unchanged rows. RowUpdated, and so takeAutoNumber,
            ' fires after each row sent. The count returned is the number of rows the statements
            ' reported as affected.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Sends one row by wrapping it in a one-element array, so only that row's pending change
        ''' reaches the database. If the row is Unchanged, nothing is sent and the result is 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
    End Class
End Namespace
