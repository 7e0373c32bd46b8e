Namespace K9ExpenseDataSetTableAdapters
    
    '''<summary>
    '''Reads and writes tblMaintLog (K9Expense.mdb), the expense and maintenance log.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblMaintLogTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The single data adapter behind every Fill and Update. The Adapter property creates it on
        ''' first use. Each Fill method then swaps its SelectCommand to one of the CommandCollection
        ''' queries before reading, while its insert, update and delete commands stay fixed once
        ''' built.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Connection shared by the adapter's three write commands and all thirteen select
        ''' commands. It stays Nothing until the Connection property is first read or set.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Thirteen select queries, at indexes 0 to 12. Each reads the same eighteen tblMaintLog
        ''' columns and differs only in its WHERE clause. The Fill method tied to an index sets that
        ''' query's parameter values, in marker order, just before running it.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; every Fill method reads it before reading rows.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this member, and the others marked with
        ''' it, when only user code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Clearing is the default. A table filled with FillByType and then FillByYear
            ' therefore ends with only the year's rows, not both sets mixed.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' InitAdapter reads Me.Connection, which builds the connection from the settings
                ' if needed. Whichever of Fill or Update runs first therefore also creates the
                ' connection.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so code in the same assembly can read the connection or point the whole adapter
        ''' at another one. The setter carries a new connection to every command this class holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' On first read, InitConnection makes the connection from the
                ' K9ExpenseConnectionString setting.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before the adapter and the command array are touched.
                ' Reading Adapter or CommandCollection below may build them for the first time,
                ' and their init code reads Me.Connection. They therefore pick up the new value
                ' instead of making a second connection from the settings.
                Me._connection = value
                ' The Nothing checks skip any write command that is absent. InitAdapter creates
                ' all three, so once it has run all three are repointed.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The loop repoints every select command, i running 0 through 12. The adapter's
                ' SelectCommand needs no step of its own, because each Fill assigns it from this
                ' array just before use.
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
        ''' Protected, so outside this class and its subclasses the queries are reached only through
        ''' the Fill methods, which also set their parameters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' Built once, on first read. The same command objects are reused on every call
                ' afterwards, with only their parameter values changed.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' One switch for all Fill methods alike. With False, FillByType for type 1 and then for
        ''' type 2 leaves the rows of both types in the table.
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
        
        ''' <summary>
        ''' Builds the adapter with its table mapping and its DELETE, INSERT and UPDATE commands.
        ''' Only the Adapter getter calls it, when the field is Nothing, so it runs once per
        ''' instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' A fresh adapter has no commands. Everything it runs is attached below, and nothing
            ' here opens the connection.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' "Table" is the name a data adapter gives the first result set of a select. This
            ' mapping sends that result set to the DataSet's tblMaintLog table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblMaintLog"
            ' Each of the eighteen columns maps to the DataSet column of the same name, one entry
            ' per column the select queries return.
            tableMapping.ColumnMappings.Add("LOG_Assignee", "LOG_Assignee")
            tableMapping.ColumnMappings.Add("LOG_Date", "LOG_Date")
            tableMapping.ColumnMappings.Add("LOG_UserID", "LOG_UserID")
            tableMapping.ColumnMappings.Add("TYPE_ID", "TYPE_ID")
            tableMapping.ColumnMappings.Add("LOG_SubType", "LOG_SubType")
            tableMapping.ColumnMappings.Add("LOG_Mileage", "LOG_Mileage")
            tableMapping.ColumnMappings.Add("LOG_Cost", "LOG_Cost")
            tableMapping.ColumnMappings.Add("LOG_Gallons", "LOG_Gallons")
            tableMapping.ColumnMappings.Add("LOG_MPG", "LOG_MPG")
            tableMapping.ColumnMappings.Add("LOG_Comment", "LOG_Comment")
            tableMapping.ColumnMappings.Add("LOG_PoTicketNum", "LOG_PoTicketNum")
            tableMapping.ColumnMappings.Add("LOG_Miles", "LOG_Miles")
            tableMapping.ColumnMappings.Add("LOG_RecType", "LOG_RecType")
            tableMapping.ColumnMappings.Add("ACCOUNT_ID", "ACCOUNT_ID")
            tableMapping.ColumnMappings.Add("LOG_TransType", "LOG_TransType")
            tableMapping.ColumnMappings.Add("LOG_Payee", "LOG_Payee")
            tableMapping.ColumnMappings.Add("LOG_Deductable", "LOG_Deductable")
            ' LOG_ID is mapped like the others and is the column the DELETE and the UPDATE's WHERE
            ' clause match on.
            tableMapping.ColumnMappings.Add("LOG_ID", "LOG_ID")
            ' Registered on the adapter, which applies it when moving rows between the query
            ' results and tblMaintLog.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The DELETE is attached first. It gets the shared connection through the property,
            ' which builds the connection if this is the first use.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The DELETE matches on LOG_ID alone, so the database row is removed whatever its
            ' other columns now hold.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblMaintLog` WHERE (`LOG_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Bound to the Original version of LOG_ID, so a row whose key was edited in the
            ' DataSet before deletion is still found by the key the database holds. OleDb fills ?
            ' markers by position, so this one parameter fills the one marker.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_LOG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' LOG_ID is in the column list, so the key stored for each inserted row is the LOG_ID
            ' value already in the DataRow.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblMaintLog` (`LOG_Assignee`, `LOG_Date`, `LOG_UserID`, `TYPE_ID`, `LOG_SubType`, `LOG_" & _
                "Mileage`, `LOG_Cost`, `LOG_Gallons`, `LOG_MPG`, `LOG_Comment`, `LOG_PoTicketNum`, `LOG_Miles`, `LOG_" & _
                "RecType`, `ACCOUNT_ID`, `LOG_TransType`, `LOG_Payee`, `LOG_Deductable`, `LOG_ID`) VALUES (?, ?, ?, ?" & _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ' CommandType Text runs the string as SQL exactly as written; the back-quotes quote
            ' the table and column names.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' The eighteen parameters follow the INSERT column list one for one. OleDb ignores
            ' parameter names and matches markers by position, so reordering the columns without
            ' reordering these would put each value into the wrong column. All of them read the
            ' row's Current version, its values as they stand when Update runs.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Assignee", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Assignee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_UserID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_UserID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_SubType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_SubType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Mileage", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Mileage", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Cost and Gallons are sent as Double, MPG two lines on as Single, LOG_Date as Date
            ' and LOG_Deductable as Boolean.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Cost", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Cost", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Gallons", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Gallons", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_MPG", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_MPG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Comment", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Comment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_PoTicketNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_PoTicketNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Miles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Miles", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_RecType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_RecType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ACCOUNT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ACCOUNT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_TransType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_TransType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Payee", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Payee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Deductable", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Deductable", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The UPDATE writes all eighteen columns, LOG_ID included, and finds its target by the
            ' row's Original LOG_ID. An edited key is therefore written onto the database row that
            ' held the old one. Only the key is compared, so that row is overwritten whatever its
            ' other columns hold.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tblMaintLog` SET `LOG_Assignee` = ?, `LOG_Date` = ?, `LOG_UserID` = ?, `TYPE_ID` = ?, `LOG_S" & _
                "ubType` = ?, `LOG_Mileage` = ?, `LOG_Cost` = ?, `LOG_Gallons` = ?, `LOG_MPG` = ?, `LOG_Comment` = ?," & _
                " `LOG_PoTicketNum` = ?, `LOG_Miles` = ?, `LOG_RecType` = ?, `ACCOUNT_ID` = ?, `LOG_TransType` = ?, `" & _
                "LOG_Payee` = ?, `LOG_Deductable` = ?, `LOG_ID` = ? WHERE (`LOG_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Eighteen Current-version parameters fill the SET list in its order, and the
            ' nineteenth, last, fills the WHERE marker. Markers and parameters both number 19, and
            ' their orders must stay matched.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Assignee", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Assignee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_UserID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_UserID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_SubType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_SubType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Mileage", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Mileage", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Cost", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Cost", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Gallons", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Gallons", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_MPG", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_MPG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Comment", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Comment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_PoTicketNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_PoTicketNum", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Miles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Miles", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_RecType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_RecType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ACCOUNT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ACCOUNT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_TransType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_TransType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Payee", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Payee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Deductable", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Deductable", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Original version: LOG_ID as last loaded or accepted. For a row whose key was not
            ' edited, it equals the Current value sent just above.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_LOG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Called only from the Connection getter, when no connection exists yet. The new
            ' object is closed; the adapter opens a closed connection itself around each Fill or
            ' Update and closes it again.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' The connection string is copied from the application setting at this moment. A later
            ' change to the setting does not reach a connection already made.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.K9ExpenseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' New OleDbCommand(12) {} makes an array of thirteen slots, indexes 0 through 12, each
            ' filled in order below.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(12) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            ' Each query gets the shared connection through the property, and the Connection
            ' setter later repoints all of them together.
            Me._commandCollection(0).Connection = Me.Connection
            ' Query 0 has no WHERE clause and reads every row; Fill uses it.
            Me._commandCollection(0).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Query 1, used by FillByType, reads the rows of one TYPE_ID. Its single Integer
            ' parameter is set directly by the Fill method.
            Me._commandCollection(1).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (TYPE_ID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' Query 2, used by FillByTypeMonthYear. Month and Year take those parts of LOG_Date,
            ' so the query matches one calendar month of one year for one type.
            Me._commandCollection(2).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (TYPE_ID = ?) AND (Month(LOG_Date) = ?) AND (Year(LO" & _
                "G_Date) = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The month and year parameters are typed Decimal and have no source column, because
            ' their values come from the Fill arguments rather than from a row. Their order, type
            ' then month then year, is the order of the markers.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(3).Connection = Me.Connection
            ' Query 3, used by FillByTypeYear, reads one type over a whole year.
            Me._commandCollection(3).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (TYPE_ID = ?) AND (Year(LOG_Date) = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TYPE_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TYPE_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(4).Connection = Me.Connection
            ' Query 4, used by FillByFor, is an exact match on LOG_Assignee.
            Me._commandCollection(4).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (LOG_Assignee = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' The assignee parameter is declared as WChar of size 50, and queries 5 and 6 declare
            ' it the same way.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Assignee", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Assignee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(5).Connection = Me.Connection
            ' Query 5, used by FillByForMonthYear, binds assignee, month and year in that order.
            Me._commandCollection(5).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (LOG_Assignee = ?) AND (Month(LOG_Date) = ?) AND (Ye" & _
                "ar(LOG_Date) = ?)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Assignee", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Assignee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(6).Connection = Me.Connection
            ' Query 6, used by FillByForYear, binds assignee and year.
            Me._commandCollection(6).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (LOG_Assignee = ?) AND (Year(LOG_Date) = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Assignee", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Assignee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(7).Connection = Me.Connection
            ' Queries 7 to 9 repeat the assignee pattern for LOG_SubType: an exact match, then
            ' that match with month and year, then with the year only.
            Me._commandCollection(7).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (LOG_SubType = ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_SubType", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_SubType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (LOG_SubType = ?) AND (Month(LOG_Date) = ?) AND (Yea" & _
                "r(LOG_Date) = ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_SubType", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_SubType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (LOG_SubType = ?) AND (Year(LOG_Date) = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_SubType", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_SubType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(10).Connection = Me.Connection
            ' Query 10, used by FillByPaidTo, is an exact match on LOG_Payee, declared like the
            ' other text filters as WChar of size 50.
            Me._commandCollection(10).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (LOG_Payee = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LOG_Payee", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LOG_Payee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(11).Connection = Me.Connection
            ' Query 11, used by FillByMonthYear, has no column filter, only the month and year of
            ' LOG_Date.
            Me._commandCollection(11).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (Month(LOG_Date) = ?) AND (Year(LOG_Date) = ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            ' Here Param1 is the month and Param2 the year; OleDb goes by their order, not their
            ' names.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(12).Connection = Me.Connection
            ' Query 12, used by FillByYear, reads every row dated in one year.
            Me._commandCollection(12).CommandText = "SELECT LOG_Assignee, LOG_Date, LOG_UserID, TYPE_ID, LOG_SubType, LOG_Mileage, LOG_Cost, LOG_Gallons," & _
                " LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee" & _
                ", LOG_Deductable, LOG_ID FROM tblMaintLog WHERE (Year(LOG_Date) = ?)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' DataObjectMethod(Fill, true) marks this as the default select method for data-bound
        ''' designers and object data sources; the other Fill methods carry false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable) As Integer
            ' The select command is set on each call because the previous Fill may have left a
            ' filtered query in place. Query 0 needs no parameters.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill True the table is emptied first, so afterwards it holds exactly
            ' the rows just read. Clear drops rows with unsaved changes too, so those changes are
            ' lost unless Update ran first.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill returns the number of rows added to or refreshed in the table, and that
            ' count is passed back unchanged; zero means no row matched.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Reads the log rows of one TYPE_ID and returns how many were read. ClearBeforeFill
        ''' decides whether they replace the table's rows or join them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByType(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal TYPE_ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The argument fills parameter 0, the only marker. The value stays on the shared
            ' command until the next call of the same Fill overwrites it.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TYPE_ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Rows of one TYPE_ID dated in one month of one year. TYPE_ID 5, MonthNum 3 and YearNum Y
        ''' return the type-5 rows whose LOG_Date falls in the third month of Y.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeMonthYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal TYPE_ID As Integer, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TYPE_ID,Integer)
            ' MonthNum and YearNum fill parameters 1 and 2 in marker order. A MonthNum outside 1
            ' to 12 matches no row, since Month of a date always lies in that range.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            ' YearNum is compared with Year(LOG_Date), which yields the full year number, so it
            ' must be given in that same full form.
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Rows of one TYPE_ID dated anywhere in YearNum; the month is not tested.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal TYPE_ID As Integer, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TYPE_ID,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Rows whose LOG_Assignee equals the given text, as the database compares text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFor(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal LOG_Assignee As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' Nothing is sent as DBNull. A comparison with NULL is never true in SQL, so FillByFor
            ' with Nothing returns no rows at all, not the rows whose assignee is empty or null.
            ' With ClearBeforeFill True the table then ends empty.
            If (LOG_Assignee Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LOG_Assignee,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Assignee rows for one month of one year, the three values bound in that order, with the
        ''' same Nothing handling as FillByFor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByForMonthYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal LOG_Assignee As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (LOG_Assignee Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LOG_Assignee,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Assignee rows for a whole year; a Nothing assignee again matches no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByForYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal LOG_Assignee As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (LOG_Assignee Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LOG_Assignee,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Rows of one LOG_SubType. Nothing again becomes DBNull and so matches no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySubtype(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal LOG_SubType As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (LOG_SubType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LOG_SubType,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Subtype rows for one month of one year, bound as subtype, MonthNum, YearNum.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySubtypeMonthYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal LOG_SubType As String, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (LOG_SubType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LOG_SubType,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 9, LOG_SubType and the year of LOG_Date: the FillBySubtype filter narrowed to
        ''' one year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySubcategoryYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal LOG_SubType As String, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (LOG_SubType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LOG_SubType,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Rows whose LOG_Payee matches exactly, with Nothing sent as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPaidTo(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal LOG_Payee As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (LOG_Payee Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LOG_Payee,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' All rows of one month of one year, whatever their type, assignee or payee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMonthYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal MonthNum As Decimal, ByVal YearNum As Decimal) As Integer
            ' Parameter 0 is the month and parameter 1 the year, the query's only two markers.
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MonthNum,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' All rows dated in YearNum; YearNum fills the single marker.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByYear(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable, ByVal YearNum As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(YearNum,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends each changed row through the matching write command: Added rows through the
        ''' INSERT, Modified rows through the UPDATE and Deleted rows through the DELETE. Unchanged
        ''' rows are skipped. A table with two added rows, one edited row and one deleted row sends
        ''' four statements and returns 4 when each affects one row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As K9ExpenseDataSet.tblMaintLogDataTable) As Integer
            ' Rows whose statement succeeds are accepted and become Unchanged. An UPDATE or DELETE
            ' that affects no row, as when the original LOG_ID is no longer in the database, makes
            ' the adapter throw a DBConcurrencyException. Update leaves SelectCommand alone, and
            ' it builds the adapter itself when it is the first call.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
