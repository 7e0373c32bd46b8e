Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class certsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Lazily created by InitAdapter on the first read of the Adapter property, and then reused
        ''' for every Fill and Update. It owns the table mapping and the insert, update and delete
        ''' commands, while its SelectCommand is assigned only inside Fill. Declaring it WithEvents
        ''' lets handlers for the adapter's row-update events be attached with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Single connection shared by every command this adapter builds. It stays Nothing until
        ''' the Connection getter, InitAdapter or InitCommandCollection first needs it, so an
        ''' adapter that is never used creates no connection object.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the query commands; InitCommandCollection builds it with exactly one element, the
        ''' unfiltered SELECT used by Fill.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill, which only Fill reads.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            ' Defaults to True, so a plain Fill replaces the table's contents with the database
            ' rows instead of adding to what is already loaded.
            Me.ClearBeforeFill = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The adapter and its three modifying commands are built once, on first access,
                ' and are then shared by Fill, Update and the Connection setter.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' When no connection has been assigned, one is created from the application
                ' setting; the getter never opens it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is stored before the adapter and command array are touched. Reading
                ' Adapter or CommandCollection below may run InitAdapter or InitCommandCollection
                ' for the first time, and those read Connection, so storing first makes any
                ' commands they create pick up the new connection.
                Me._connection = value
                ' Each modifying command is repointed only if it exists, so a connection swapped
                ' in after first use is used by the next Update as well as by the next Fill.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Walks every query command; reading CommandCollection builds the array if needed,
                ' and with its single element this loop runs once.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' Built once on first access; later reads return the same array, so a connection
                ' assigned through the Connection setter stays attached to these commands.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' The adapter's Fill names the first result set "Table"; this mapping sends it into
            ' the certs table of the dataset, and each column mapping pairs a source column with
            ' the dataset column of the same name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "certs"
            tableMapping.ColumnMappings.Add("Cert_ID", "Cert_ID")
            tableMapping.ColumnMappings.Add("Cert_Org", "Cert_Org")
            tableMapping.ColumnMappings.Add("Cert_Date", "Cert_Date")
            tableMapping.ColumnMappings.Add("Cert_Exp", "Cert_Exp")
            tableMapping.ColumnMappings.Add("Cert_K9name", "Cert_K9name")
            tableMapping.ColumnMappings.Add("Cert_Handler", "Cert_Handler")
            tableMapping.ColumnMappings.Add("Cert_Loc", "Cert_Loc")
            tableMapping.ColumnMappings.Add("Cert_Status", "Cert_Status")
            tableMapping.ColumnMappings.Add("Cert_Team", "Cert_Team")
            tableMapping.ColumnMappings.Add("Cert_For", "Cert_For")
            tableMapping.ColumnMappings.Add("Cert_IsNew", "Cert_IsNew")
            tableMapping.ColumnMappings.Add("Cert_Stamp", "Cert_Stamp")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete matches on Cert_ID alone, using the value the row had when loaded. A row
            ' removed from the DataTable therefore deletes the database record with that key even
            ' if its other columns have changed in the database since.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `certs` WHERE (`Cert_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The arguments are, in order: parameter name, type, size 0, input direction,
            ' precision 0, scale 0, source column, row version, no null mapping and no fixed
            ' value. DataRowVersion.Original makes it read the key as loaded rather than as
            ' edited. OLE DB binds ? placeholders by position, so parameter order, not name,
            ' decides which value fills which placeholder.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Cert_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Cert_ID is written from the row rather than generated by the database, so each new
            ' row must already carry its text key before Update runs. The twelve placeholders
            ' match the twelve parameters added below, in the same column order.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `certs` (`Cert_ID`, `Cert_Org`, `Cert_Date`, `Cert_Exp`, `Cert_K9nam" & _
                "e`, `Cert_Handler`, `Cert_Loc`, `Cert_Status`, `Cert_Team`, `Cert_For`, `Cert_Is" & _
                "New`, `Cert_Stamp`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Org", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Org", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Exp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Exp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_K9name", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_K9name", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Loc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Loc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Status", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Status", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Team", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Team", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_For", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_For", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every column, key included, is rewritten from the row's current values, while the
            ' WHERE clause finds the record by its original Cert_ID. For example, a row loaded
            ' with Cert_ID "A1" and edited to "A2" updates the record keyed "A1" and changes its
            ' key to "A2".
            Me._adapter.UpdateCommand.CommandText = "UPDATE `certs` SET `Cert_ID` = ?, `Cert_Org` = ?, `Cert_Date` = ?, `Cert_Exp` = " & _
                "?, `Cert_K9name` = ?, `Cert_Handler` = ?, `Cert_Loc` = ?, `Cert_Status` = ?, `Ce" & _
                "rt_Team` = ?, `Cert_For` = ?, `Cert_IsNew` = ?, `Cert_Stamp` = ? WHERE (`Cert_ID" & _
                "` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The first twelve parameters fill the SET list in column order with current values;
            ' only the thirteenth, added last, reads the original key for the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Org", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Org", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Exp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Exp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_K9name", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_K9name", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Loc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Loc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Status", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Status", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Team", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Team", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_For", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_For", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cert_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Must remain the final parameter, since it binds to the last ? in the statement;
            ' moving it would put the original key into a SET column instead.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Cert_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Cert_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from the application's settings. The connection is only
            ' created here, not opened; DbDataAdapter.Fill and Update open a closed connection for
            ' the call and close it again afterwards.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An array bound of 0 in Visual Basic gives a one-element array, so index 0 is the
            ' only valid slot.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' There is no WHERE clause, so every record in certs is read on each Fill; it selects
            ' the same twelve columns the insert and update commands write.
            Me._commandCollection(0).CommandText = "SELECT Cert_ID, Cert_Org, Cert_Date, Cert_Exp, Cert_K9name, Cert_Handler, Cert_L" & _
                "oc, Cert_Status, Cert_Team, Cert_For, Cert_IsNew, Cert_Stamp FROM certs"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.certsDataTable) As Integer
            ' The select command is attached on every call rather than in InitAdapter, which ties
            ' each load to the query at index 0 of the command array.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                ' Clearing before loading prevents duplicates on repeated Fill calls. With
                ' ClearBeforeFill set to False, incoming rows refresh existing rows when the table
                ' has a primary key with a matching value, and are otherwise appended. A table
                ' holding 5 rows filled from 3 database records ends with 3 rows when cleared and
                ' up to 8 when not.
                dataTable.Clear()
            End If
            ' The result is the number of rows the adapter added or refreshed, not the table's
            ' total row count.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.certsDataTable) As Integer
            ' Sends each pending change to the database: Added rows through InsertCommand,
            ' Modified rows through UpdateCommand and Deleted rows through DeleteCommand, and
            ' returns how many rows were saved. If one of those commands affects no record, for
            ' instance when the original Cert_ID no longer exists, the adapter raises
            ' DBConcurrencyException. Rows saved successfully have their changes accepted, so they
            ' are not sent again.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
