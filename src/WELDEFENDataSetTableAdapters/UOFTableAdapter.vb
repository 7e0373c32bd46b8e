Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class UOFTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Private adapter, created on first read of the Adapter property by InitAdapter. It holds
        ''' the table mapping and the insert, update and delete commands. FillByUseID swaps its
        ''' SelectCommand in on each call. It is declared WithEvents, so Handles clauses in this
        ''' class can attach to its row-update events.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Connection shared by every command this class builds. It starts as Nothing and is
        ''' created from application settings on first read of Connection, unless a caller assigns
        ''' one through the Connection setter first.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Array of query commands, built on first read of CommandCollection. Index 0 is the select
        ''' filtered by USE_ID that FillByUseID uses. Code that indexes this array relies on that
        ''' slot order.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, FillByUseID empties the target table before loading, so the table holds only
        ''' the rows of the latest query. When False, new rows are added to whatever the table
        ''' already holds.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' The constructor builds no adapter, connection or command. All three are created lazily
        ''' on first use, so building an instance touches neither the settings nor the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            ' Clearing by default means each fill replaces the previous contents. Callers must set
            ' ClearBeforeFill to False before filling if they want to collect the rows of several
            ' USE_ID values in one table.
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Lazy accessor used by every method that needs the adapter. Reading it the first time
        ''' runs InitAdapter, which in turn reads Connection, so the first access can also create
        ''' the connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The check runs on every access, but InitAdapter runs only while _adapter is
                ' Nothing. The mapping and the three commands are therefore built once per
                ' instance and then reused.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend accessor, so only code in the same assembly can read or replace the connection.
        ''' Reading it never opens the connection; it only makes sure an object with the configured
        ''' connection string exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Lazy creation keeps the settings lookup out of the constructor. The first
                ' reader, whether InitAdapter, InitCommandCollection or outside code, triggers
                ' InitConnection.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is stored before the adapter is touched. If the adapter does not exist
                ' yet, the Me.Adapter read below runs InitAdapter, which reads Me.Connection and
                ' already gets the new value, so freshly built commands use it too.
                Me._connection = value
                ' Each adapter command is checked for Nothing before it is re-pointed. InitAdapter
                ' always sets all three, but a command removed from the adapter at run time would
                ' otherwise raise an exception here.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The loop re-points every stored query command. Reading CommandCollection may
                ' first build the array, and InitCommandCollection then also picks up the new
                ' connection from the field set above.
                Dim i As Integer = 0
                ' The bound is re-read from CommandCollection on each pass. With the single
                ' command built here, the loop runs once, for i = 0, and stops when i reaches 1.
                Do While (i < Me.CommandCollection.Length)
                    ' Slots that hold Nothing are skipped, so a partly filled array does not stop
                    ' the remaining commands from being updated.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so that subclasses can reach the stored queries, while outside callers go
        ''' through FillByUseID. The array is built on first read and the same array is returned
        ''' afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' InitCommandCollection runs only while the field is Nothing. Until then no
                ' command object or parameter exists for the select.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Public switch read by FillByUseID just before it loads rows. Changing it affects only
        ''' fills made after the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                ' Returns the stored flag, which is True from construction until a caller changes
                ' it.
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                ' Stores the flag with no side effects; any table contents stay as they are until
                ' the next fill.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter once: one table mapping, then the delete, insert and update commands.
        ''' Every command parameter gets its value from a row column at update time, through its
        ''' source column and row version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' A new adapter with no SelectCommand; FillByUseID supplies one before each fill.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' An unnamed result set reaches the adapter under the source name "Table". Mapping
            ' that name to the UOF table lets both Fill and Update find their columns.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "UOF"
            ' Each column maps to a DataTable column of the same name. That gives 47 mappings, one
            ' for each column in the select, insert and update lists. A column added to the SQL
            ' needs a matching mapping here, or Fill will not place its values in the named
            ' column.
            tableMapping.ColumnMappings.Add("UOF_ID", "UOF_ID")
            tableMapping.ColumnMappings.Add("UOF_Type", "UOF_Type")
            tableMapping.ColumnMappings.Add("UOF_RptDate", "UOF_RptDate")
            tableMapping.ColumnMappings.Add("UOF_OccDate", "UOF_OccDate")
            tableMapping.ColumnMappings.Add("UOF_OccTime", "UOF_OccTime")
            tableMapping.ColumnMappings.Add("UOF_Loc", "UOF_Loc")
            tableMapping.ColumnMappings.Add("UOF_CaseID", "UOF_CaseID")
            tableMapping.ColumnMappings.Add("UOF_ImmSup", "UOF_ImmSup")
            tableMapping.ColumnMappings.Add("UOF_Subject", "UOF_Subject")
            tableMapping.ColumnMappings.Add("UOF_SubjDOB", "UOF_SubjDOB")
            tableMapping.ColumnMappings.Add("UOF_SubjAge", "UOF_SubjAge")
            tableMapping.ColumnMappings.Add("UOF_SubjSoc", "UOF_SubjSoc")
            tableMapping.ColumnMappings.Add("UOF_SubjAddress", "UOF_SubjAddress")
            tableMapping.ColumnMappings.Add("UOF_SubjCity", "UOF_SubjCity")
            tableMapping.ColumnMappings.Add("UOF_SubjState", "UOF_SubjState")
            tableMapping.ColumnMappings.Add("UOF_SubjZip", "UOF_SubjZip")
            tableMapping.ColumnMappings.Add("UOF_SubjPhone", "UOF_SubjPhone")
            tableMapping.ColumnMappings.Add("UOF_SubjGender", "UOF_SubjGender")
            tableMapping.ColumnMappings.Add("UOF_VisInjury", "UOF_VisInjury")
            tableMapping.ColumnMappings.Add("UOF_Examined", "UOF_Examined")
            tableMapping.ColumnMappings.Add("UOF_ReqTreatment", "UOF_ReqTreatment")
            tableMapping.ColumnMappings.Add("UOF_TreatmentExpl", "UOF_TreatmentExpl")
            tableMapping.ColumnMappings.Add("UOF_Physician", "UOF_Physician")
            tableMapping.ColumnMappings.Add("UOF_ExamLoc", "UOF_ExamLoc")
            tableMapping.ColumnMappings.Add("UOF_ExamTime", "UOF_ExamTime")
            tableMapping.ColumnMappings.Add("UOF_SubjActions", "UOF_SubjActions")
            tableMapping.ColumnMappings.Add("UOF_ApprOffLeash", "UOF_ApprOffLeash")
            tableMapping.ColumnMappings.Add("UOF_ContOnLeash", "UOF_ContOnLeash")
            tableMapping.ColumnMappings.Add("UOF_VerbalGiven", "UOF_VerbalGiven")
            tableMapping.ColumnMappings.Add("UOF_ReasonNoVerbal", "UOF_ReasonNoVerbal")
            tableMapping.ColumnMappings.Add("UOF_NumOfBites", "UOF_NumOfBites")
            tableMapping.ColumnMappings.Add("UOF_K9Obeyed", "UOF_K9Obeyed")
            tableMapping.ColumnMappings.Add("UOF_K9Assaulted", "UOF_K9Assaulted")
            tableMapping.ColumnMappings.Add("UOF_K9Injured", "UOF_K9Injured")
            tableMapping.ColumnMappings.Add("UOF_K9Injuries", "UOF_K9Injuries")
            tableMapping.ColumnMappings.Add("UOF_K9TreatCost", "UOF_K9TreatCost")
            tableMapping.ColumnMappings.Add("UOF_Narrative", "UOF_Narrative")
            tableMapping.ColumnMappings.Add("UOF_K9", "UOF_K9")
            tableMapping.ColumnMappings.Add("UOF_Handler", "UOF_Handler")
            tableMapping.ColumnMappings.Add("UOF_Badge", "UOF_Badge")
            tableMapping.ColumnMappings.Add("UOF_ReviewBy", "UOF_ReviewBy")
            tableMapping.ColumnMappings.Add("UOF_RevDate", "UOF_RevDate")
            tableMapping.ColumnMappings.Add("UOF_Vet", "UOF_Vet")
            tableMapping.ColumnMappings.Add("UOF_WaiveTreatment", "UOF_WaiveTreatment")
            tableMapping.ColumnMappings.Add("USE_ID", "USE_ID")
            tableMapping.ColumnMappings.Add("UOF_IsNew", "UOF_IsNew")
            tableMapping.ColumnMappings.Add("UOF_Stamp", "UOF_Stamp")
            ' The mapping takes effect only once it is added to the adapter. Fill and Update both
            ' consult this collection when they move values between result columns and row
            ' columns.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command is run by Update for each row whose state is Deleted.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            ' Reading Me.Connection here may create the connection. This ties the command to the
            ' same object the Connection setter later re-points.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' OLE DB binds each ? by position, not by name. The single placeholder therefore takes
            ' the first and only parameter added below.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `UOF` WHERE (`UOF_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The parameter reads UOF_ID from the row's Original version, which is the only
            ' version a deleted row still has. The zero size, precision and scale leave sizing to
            ' the value; False means no null-mapping column; Nothing is the initial value, which
            ' the adapter overwrites for each row.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_UOF_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' The insert command is run by Update for each row whose state is Added.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The 47 backtick-quoted column names are matched one for one by 47 placeholders. The
            ' parameters below must be added in exactly this column order, because the values are
            ' bound by position.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `UOF` (`UOF_ID`, `UOF_Type`, `UOF_RptDate`, `UOF_OccDate`, `UOF_OccT" & _
                "ime`, `UOF_Loc`, `UOF_CaseID`, `UOF_ImmSup`, `UOF_Subject`, `UOF_SubjDOB`, `UOF_" & _
                "SubjAge`, `UOF_SubjSoc`, `UOF_SubjAddress`, `UOF_SubjCity`, `UOF_SubjState`, `UO" & _
                "F_SubjZip`, `UOF_SubjPhone`, `UOF_SubjGender`, `UOF_VisInjury`, `UOF_Examined`, " & _
                "`UOF_ReqTreatment`, `UOF_TreatmentExpl`, `UOF_Physician`, `UOF_ExamLoc`, `UOF_Ex" & _
                "amTime`, `UOF_SubjActions`, `UOF_ApprOffLeash`, `UOF_ContOnLeash`, `UOF_VerbalGi" & _
                "ven`, `UOF_ReasonNoVerbal`, `UOF_NumOfBites`, `UOF_K9Obeyed`, `UOF_K9Assaulted`," & _
                " `UOF_K9Injured`, `UOF_K9Injuries`, `UOF_K9TreatCost`, `UOF_Narrative`, `UOF_K9`" & _
                ", `UOF_Handler`, `UOF_Badge`, `UOF_ReviewBy`, `UOF_RevDate`, `UOF_Vet`, `UOF_Wai" & _
                "veTreatment`, `USE_ID`, `UOF_IsNew`, `UOF_Stamp`) VALUES (?, ?, ?, ?, ?, ?, ?, ?" & _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ' Plain SQL text, so the provider runs the statement as written rather than treating
            ' it as a stored query name.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current version, which is the only version a newly added
            ' row has. The first placeholder gets the row's UOF_ID, so the key is supplied by the
            ' caller, not generated by this command.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The three report and occurrence date/time columns use OleDbType.Date, which carries
            ' both date and time. The values are therefore passed as date values, not as formatted
            ' text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_RptDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_RptDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_OccDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_OccDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_OccTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_OccTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Loc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Loc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_CaseID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_CaseID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ImmSup", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ImmSup", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Subject", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Subject", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjDOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjDOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' UOF_SubjAge is sent as a 32-bit integer. A DBNull in the row is passed as a null
            ' parameter value, not converted to zero.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjAge", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjAge", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjSoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjSoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjAddress", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjAddress", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjCity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjCity", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjState", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjState", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjZip", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjZip", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjPhone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjPhone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjGender", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjGender", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_VisInjury", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_VisInjury", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Examined", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Examined", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ReqTreatment", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ReqTreatment", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' LongVarWChar is used for the free-text columns: treatment explanation, subject
            ' actions, reason for no verbal, K9 injuries and narrative. The zero size sets no
            ' declared length on the parameter.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_TreatmentExpl", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_TreatmentExpl", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Physician", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Physician", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ExamLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ExamLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ExamTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ExamTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjActions", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjActions", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ApprOffLeash", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ApprOffLeash", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ContOnLeash", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ContOnLeash", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_VerbalGiven", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_VerbalGiven", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ReasonNoVerbal", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ReasonNoVerbal", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' UOF_NumOfBites is bound as text (VarWChar), not as a number. A caller's value is
            ' passed to the provider as a string.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_NumOfBites", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_NumOfBites", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Obeyed", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Obeyed", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Assaulted", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Assaulted", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Injured", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Injured", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Injuries", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Injuries", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' UOF_K9TreatCost is sent as a Decimal parameter, which keeps exact fractional
            ' amounts. For example, 125.50 is passed as 125.50 with no binary rounding.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9TreatCost", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9TreatCost", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Narrative", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Narrative", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Badge", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Badge", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ReviewBy", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ReviewBy", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_RevDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_RevDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Vet", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Vet", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_WaiveTreatment", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_WaiveTreatment", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' USE_ID is written like any other column. It is the same value that FillByUseID
            ' filters on, so a row inserted with one USE_ID is returned by a later fill for that
            ' USE_ID.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' UOF_IsNew is bound as Boolean, so the row's True or False is passed as a boolean
            ' value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The last insert parameter matches the 47th placeholder. Adding a column means
            ' inserting its name, a ? and a parameter at the same position in all three lists.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The update command is run by Update for each row whose state is Modified.
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every one of the 47 columns is rewritten, including UOF_ID itself, and the row is
            ' located by a trailing placeholder holding the old key. With no other columns in the
            ' WHERE clause, any stored values are replaced by the row's current ones.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `UOF` SET `UOF_ID` = ?, `UOF_Type` = ?, `UOF_RptDate` = ?, `UOF_OccDate` " & _
                "= ?, `UOF_OccTime` = ?, `UOF_Loc` = ?, `UOF_CaseID` = ?, `UOF_ImmSup` = ?, `UOF_" & _
                "Subject` = ?, `UOF_SubjDOB` = ?, `UOF_SubjAge` = ?, `UOF_SubjSoc` = ?, `UOF_Subj" & _
                "Address` = ?, `UOF_SubjCity` = ?, `UOF_SubjState` = ?, `UOF_SubjZip` = ?, `UOF_S" & _
                "ubjPhone` = ?, `UOF_SubjGender` = ?, `UOF_VisInjury` = ?, `UOF_Examined` = ?, `U" & _
                "OF_ReqTreatment` = ?, `UOF_TreatmentExpl` = ?, `UOF_Physician` = ?, `UOF_ExamLoc" & _
                "` = ?, `UOF_ExamTime` = ?, `UOF_SubjActions` = ?, `UOF_ApprOffLeash` = ?, `UOF_C" & _
                "ontOnLeash` = ?, `UOF_VerbalGiven` = ?, `UOF_ReasonNoVerbal` = ?, `UOF_NumOfBite" & _
                "s` = ?, `UOF_K9Obeyed` = ?, `UOF_K9Assaulted` = ?, `UOF_K9Injured` = ?, `UOF_K9I" & _
                "njuries` = ?, `UOF_K9TreatCost` = ?, `UOF_Narrative` = ?, `UOF_K9` = ?, `UOF_Han" & _
                "dler` = ?, `UOF_Badge` = ?, `UOF_ReviewBy` = ?, `UOF_RevDate` = ?, `UOF_Vet` = ?" & _
                ", `UOF_WaiveTreatment` = ?, `USE_ID` = ?, `UOF_IsNew` = ?, `UOF_Stamp` = ? WHERE" & _
                " (`UOF_ID` = ?)"
            ' As with the insert, the statement is plain SQL text with positional placeholders.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' This first parameter reads the Current UOF_ID, which becomes the new key value. For
            ' example, if a row's key was edited from "A" to "B", "B" is written here, while the
            ' last parameter still carries "A".
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_RptDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_RptDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_OccDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_OccDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_OccTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_OccTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Loc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Loc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_CaseID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_CaseID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ImmSup", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ImmSup", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Subject", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Subject", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjDOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjDOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The update repeats the insert's type choices column for column. A type change made
            ' in one command must also be made in the other, or the same column is bound
            ' differently on insert and on update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjAge", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjAge", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjSoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjSoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjAddress", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjAddress", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjCity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjCity", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjState", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjState", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjZip", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjZip", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjPhone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjPhone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjGender", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjGender", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_VisInjury", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_VisInjury", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Examined", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Examined", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ReqTreatment", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ReqTreatment", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_TreatmentExpl", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_TreatmentExpl", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Physician", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Physician", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ExamLoc", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ExamLoc", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ExamTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ExamTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_SubjActions", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_SubjActions", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ApprOffLeash", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ApprOffLeash", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ContOnLeash", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ContOnLeash", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_VerbalGiven", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_VerbalGiven", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ReasonNoVerbal", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ReasonNoVerbal", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_NumOfBites", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_NumOfBites", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Obeyed", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Obeyed", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Assaulted", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Assaulted", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Injured", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Injured", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9Injuries", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9Injuries", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Same Decimal binding for the cost as on insert. The modified row's current value,
            ' for example 80.00 changed to 95.25, is what is sent.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9TreatCost", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9TreatCost", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Narrative", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Narrative", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Badge", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Badge", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ReviewBy", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ReviewBy", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_RevDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_RevDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Vet", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Vet", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_WaiveTreatment", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_WaiveTreatment", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' UOF_IsNew is rewritten on every update from the row's current value. Callers that
            ' need it changed must set it in the row before calling Update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' UOF_Stamp is the 47th SET value. It is taken from the row as it stands, and this
            ' command does not produce it.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' This 48th parameter fills the WHERE placeholder and must stay last. It reads UOF_ID
            ' from the Original version, the value loaded from the database, so the statement
            ' finds the stored row even when the key was edited.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_UOF_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "UOF_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' Creates the connection object only. Opening and closing are left to the adapter, which
        ''' opens a closed connection for Fill or Update and closes it again afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from the application's settings. Changing that setting
            ' changes the database for every instance that builds its own connection, but not for
            ' one whose Connection was assigned directly.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the query array and its single parameterized select. The command is created with
        ''' the current connection, which the Connection setter later re-points if it is replaced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic, the bound in parentheses is the upper index, so (0) creates an
            ' array of exactly one slot, index 0.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The column list matches the 47 table mappings and returns only rows whose USE_ID
            ' equals the single placeholder. The filter is the only restriction, so all of that
            ' USE_ID's reports are returned.
            Me._commandCollection(0).CommandText = "SELECT UOF_ID, UOF_Type, UOF_RptDate, UOF_OccDate, UOF_OccTime, UOF_Loc, UOF_Cas" & _
                "eID, UOF_ImmSup, UOF_Subject, UOF_SubjDOB, UOF_SubjAge, UOF_SubjSoc, UOF_SubjAdd" & _
                "ress, UOF_SubjCity, UOF_SubjState, UOF_SubjZip, UOF_SubjPhone, UOF_SubjGender, U" & _
                "OF_VisInjury, UOF_Examined, UOF_ReqTreatment, UOF_TreatmentExpl, UOF_Physician, " & _
                "UOF_ExamLoc, UOF_ExamTime, UOF_SubjActions, UOF_ApprOffLeash, UOF_ContOnLeash, U" & _
                "OF_VerbalGiven, UOF_ReasonNoVerbal, UOF_NumOfBites, UOF_K9Obeyed, UOF_K9Assaulte" & _
                "d, UOF_K9Injured, UOF_K9Injuries, UOF_K9TreatCost, UOF_Narrative, UOF_K9, UOF_Ha" & _
                "ndler, UOF_Badge, UOF_ReviewBy, UOF_RevDate, UOF_Vet, UOF_WaiveTreatment, USE_ID" & _
                ", UOF_IsNew, UOF_Stamp FROM UOF WHERE (USE_ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Unlike the other parameters, this one is fixed-length WChar with a declared size of
            ' 50. It reads its value from the caller's argument in FillByUseID, not from a row.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "USE_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' The attributes mark this as the default Fill method of a data-object component.
        ''' Data-source tooling that reads these attributes offers it as the select method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function FillByUseID(ByVal dataTable As WELDEFENDataSet.UOFDataTable, ByVal USE_ID As String) As Integer
            ' The stored query is attached as the adapter's select on every call. Update never
            ' needs a select, because its three commands are already built.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing argument is sent as DBNull. In SQL, USE_ID = NULL is never true, so such a
            ' call returns no rows.
            If (USE_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' The string is passed unchanged, so the database's own comparison rules decide
                ' whether it matches stored USE_ID values.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(USE_ID, String)
            End If
            ' The table is emptied only after the parameter is set and only when the flag is on.
            ' With the flag off, rows from earlier fills remain and the new rows are added
            ' alongside them.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill opens the connection if needed, reads every matching row through the table
            ' mapping and returns the number of rows added or refreshed. For example, three
            ' matching reports give 3, and an unmatched USE_ID gives 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Update sends pending changes back through the commands built in InitAdapter. It needs no
        ''' select command, so it can run before any call to FillByUseID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.UOFDataTable) As Integer
            ' The adapter checks each row's state and runs the matching command: the insert for
            ' Added, the update for Modified, the delete for Deleted. It returns how many rows
            ' were saved. A command that affects no rows raises DBConcurrencyException; for
            ' example, deleting a row whose key is already gone from the table.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
