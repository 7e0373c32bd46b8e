Namespace K9ExpenseDataSetTableAdapters
    
    '''<summary>
    '''Reads and writes tblNameList (K9Expense.mdb), the contact list.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblNameListTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built lazily by the Adapter property on first use. It holds the table mapping and the
        ''' insert, update and delete commands. Its SelectCommand is not fixed: each fill method
        ''' swaps one in before running.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' One connection is shared by every command of this adapter. It is created from the
        ''' application setting on first read, unless a caller assigns one earlier through
        ''' Connection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the select queries the fill methods choose from. Index 0 reads the whole table and
        ''' index 1 reads the rows of one NAME_Type. The array is built lazily by CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. Both fill methods read it just before querying.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Fills start from an empty table by default. A second Fill on the same table
            ' therefore replaces its rows rather than piling them up.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The first access builds the adapter. InitAdapter reads Connection, so creating
                ' the adapter also creates the connection from settings if none was assigned yet.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' The connection is created here but not opened. The DataAdapter's Fill and Update
                ' open a closed connection for the call and close it again afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' _connection is stored before Adapter is read. Reading Adapter here may run
                ' InitAdapter, which reads Connection and so wires its commands to the new value
                ' instead of building a connection from settings.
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
                ' The select commands get the new connection too, and reading CommandCollection
                ' builds them first if needed. SelectCommand needs no step of its own because it
                ' is always one of these entries.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' Built on first use, so a Connection assigned beforehand is what the select
                ' commands pick up.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                ' When False, fetched rows are added to, or merged with, those already in the
                ' DataTable instead of replacing them.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            ' RowUpdated fires once for each row whose insert, update or delete command runs
            ' during Update. takeAutoNumber is therefore called for every row sent to the
            ' database.
            AddHandler Me._adapter.RowUpdated, AddressOf takeAutoNumber
            ' Without its own name the adapter labels its result set "Table". This mapping sends
            ' that result set to the tblNameList DataTable, keeping each column under the same
            ' name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblNameList"
            tableMapping.ColumnMappings.Add("NAME_ID", "NAME_ID")
            tableMapping.ColumnMappings.Add("NAME_PersonsName", "NAME_PersonsName")
            tableMapping.ColumnMappings.Add("NAME_IDNumber", "NAME_IDNumber")
            tableMapping.ColumnMappings.Add("NAME_Type", "NAME_Type")
            tableMapping.ColumnMappings.Add("NAME_Address1", "NAME_Address1")
            tableMapping.ColumnMappings.Add("NAME_DateCreated", "NAME_DateCreated")
            tableMapping.ColumnMappings.Add("NAME_Customer", "NAME_Customer")
            tableMapping.ColumnMappings.Add("NAME_PhoneNum", "NAME_PhoneNum")
            tableMapping.ColumnMappings.Add("NAME_Fax", "NAME_Fax")
            tableMapping.ColumnMappings.Add("NAME_E-mail", "NAME_E-mail")
            tableMapping.ColumnMappings.Add("NAME_URL", "NAME_URL")
            tableMapping.ColumnMappings.Add("NAME_ContactName", "NAME_ContactName")
            tableMapping.ColumnMappings.Add("NAME_Note", "NAME_Note")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deleted rows reach the database only through this command when Update runs. Removing
            ' a row from the DataTable without marking it Deleted sends nothing.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Rows are matched by NAME_ID alone and no other column is compared. A delete
            ' therefore succeeds whatever the row's other values are in the database at that
            ' moment.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblNameList` WHERE (`NAME_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Reads the Original version of NAME_ID. The key as loaded is used even if the value
            ' was changed in the DataSet since. Deleted rows also keep only their original values,
            ' so this is the only version they can supply.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_NAME_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Added rows go through this command when Update runs.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' NAME_ID is left out of the column list, so its value comes from the database rather
            ' than from the DataRow. NAME_E-mail is backquoted because of the hyphen.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblNameList` (`NAME_PersonsName`, `NAME_IDNumber`, `NAME_Type`, `NAME_Address1`, `NAME_" & _
                "DateCreated`, `NAME_Customer`, `NAME_PhoneNum`, `NAME_Fax`, `NAME_E-mail`, `NAME_URL`, `NAME_ContactName`, `NAME_No" & _
                "te`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' OleDb binds the ? placeholders by position, not by name. These twelve Add calls must
            ' keep the same order as the column list above, or values land in the wrong columns.
            ' For example, swapping the NAME_Fax and NAME_PhoneNum lines would store each row's
            ' fax number as its phone number.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_PersonsName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_PersonsName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_IDNumber", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_IDNumber", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Address1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Address1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Typed as Date and, on the next line, Boolean, while every other value column is sent
            ' as a variable-length Unicode string.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_DateCreated", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Customer", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Customer", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_PhoneNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_PhoneNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Fax", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Fax", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_E-mail", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_E-mail", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_URL", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_URL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_ContactName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_ContactName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Note", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Note", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Modified rows go through this command when Update runs.
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every column except NAME_ID is rewritten from the row's current values. The WHERE
            ' clause picks the target row by its original key.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tblNameList` SET `NAME_PersonsName` = ?, `NAME_IDNumber` = ?, `NAME_Type` = ?, `NAME_Address" & _
                "1` = ?, `NAME_DateCreated` = ?, `NAME_Customer` = ?, `NAME_PhoneNum` = ?, `NAME_Fax` = ?, `NAME_E-mail` = ?, `NAME_URL`" & _
                " = ?, `NAME_ContactName` = ?, `NAME_Note` = ? WHERE (`NAME_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_PersonsName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_PersonsName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_IDNumber", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_IDNumber", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Address1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Address1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_DateCreated", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Customer", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Customer", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_PhoneNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_PhoneNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Fax", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Fax", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_E-mail", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_E-mail", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_URL", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_URL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_ContactName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_ContactName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Note", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Note", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Added last because the key's ? is the last placeholder in the UPDATE text. It uses
            ' the Original version for the same reason as the delete key.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_NAME_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' The connection string is read from the application settings each time a new
            ' connection is built here.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.K9ExpenseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 1 gives two slots, indexes 0 and 1, matching the two queries set
            ' up below.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' [NAME_E-mail] is bracketed so the hyphen is not read as a minus sign. The column
            ' order matches the table mapping.
            Me._commandCollection(0).CommandText = "SELECT NAME_ID, NAME_PersonsName, NAME_IDNumber, NAME_Type, NAME_Address1, NAME_DateCreated, NAME_Cu" & _
                "stomer, NAME_PhoneNum, NAME_Fax, [NAME_E-mail], NAME_URL, NAME_ContactName, NAME_Note FROM tblNameList"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT NAME_ID, NAME_PersonsName, NAME_IDNumber, NAME_Type, NAME_Address1, NAME_DateCreated, NAME_Cu" & _
                "stomer, NAME_PhoneNum, NAME_Fax, [NAME_E-mail], NAME_URL, NAME_ContactName, NAME_Note FROM tblNameList WHERE (NAME_" & _
                "Type = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' The only parameter of the filtered query. It is declared as a Unicode string of size
            ' 50, and FillByEntryType sets its Value before each fill.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NAME_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NAME_Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As K9ExpenseDataSet.tblNameListDataTable) As Integer
            ' SelectCommand is replaced on every call. Whichever fill ran last leaves its query on
            ' the shared adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' Clearing happens before the query runs. If the query then fails, the DataTable
                ' is already empty.
                dataTable.Clear
            End If
            ' Returns the number of rows added or refreshed. It returns 0 when tblNameList holds
            ' no rows.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByEntryType(ByVal dataTable As K9ExpenseDataSet.tblNameListDataTable, ByVal NAME_Type As String) As Integer
            ' Same steps as Fill, except the filtered query at index 1 is used and its parameter
            ' is set first.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' A Nothing argument becomes DBNull. Under SQL comparison, NAME_Type = NULL is never
            ' true, so that call returns no rows rather than the rows whose type is null.
            If (NAME_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' The parameter value stays on the shared command after the call and is
                ' overwritten by the next call.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NAME_Type,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Example: the database holds three rows with types A, A and B. FillByEntryType(table,
            ' "A") returns 2, and with ClearBeforeFill True the table then holds just those two
            ' rows.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As K9ExpenseDataSet.tblNameListDataTable) As Integer
            ' Each Added row goes through the insert, each Modified row through the update and
            ' each Deleted row through the delete, while Unchanged rows send nothing. If an update
            ' or delete affects zero rows, for example because that NAME_ID is already gone, the
            ' adapter raises DBConcurrencyException. Otherwise it returns the count of rows
            ' written.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Works like the table overload but sends only the given rows. This lets a caller save
            ' a subset, such as the rows returned by a table's GetChanges or Select, while leaving
            ' other pending changes for later.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
