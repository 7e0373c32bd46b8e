Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class vettreatmentTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created lazily by InitAdapter with the write commands and the table mapping. Each of the
        ''' twelve Fill methods sets its SelectCommand to one distinct CommandCollection entry right
        ''' before loading, so the last query used stays attached until the next Fill call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' One connection shared by the three write commands and all twelve select queries. It is
        ''' built from the application setting on first read of Connection unless a caller assigns
        ''' one first.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Twelve select queries, indices 0 to 11, each used by exactly one Fill method. They
        ''' differ only in their WHERE clause, and the mapping from index to method is not in
        ''' numeric filter order: index 0 filters by VetRecord_K9 and index 1 is the unfiltered
        ''' read.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, every Fill method empties the table before loading. When False, fetched rows
        ''' are added to the rows already held, which lets callers combine results from several
        ''' filters in one table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only switches ClearBeforeFill on. Nothing is built or opened until Adapter, Connection
        ''' or CommandCollection is first read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' The first read runs InitAdapter, and that reads Connection, so the default connection is
        ''' also created here if none was set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so only code in this assembly can replace the connection. The getter creates a
        ''' settings-based connection the first time it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' Assigned before Adapter and CommandCollection are read, so if either is built
                ' lazily during this setter, its initializer reads Connection and uses the new
                ' value rather than creating a connection from settings.
                Me._connection = value
                ' Repointing the write commands keeps Update on the same connection as the Fill
                ' methods.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection may build all twelve queries here. The loop then
                ' repoints each of them, so every Fill method afterwards uses the new connection.
                Dim i As Integer = 0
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
                ' Building the collection gives each query the current value of Connection, so a
                ' connection set earlier is picked up.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Checked inside each Fill method just before loading, so a change applies from the next
        ''' call on.
        ''' </summary>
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
            ' All three write commands take their connection from the Connection property, so this
            ' also creates the default connection when none has been assigned.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' DbDataAdapter.Fill names its first result set "Table". Mapping it to "vettreatment"
            ' lets Fill and Update reach the typed table, and the fourteen column mappings are
            ' one-to-one.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vettreatment"
            tableMapping.ColumnMappings.Add("VetRecord_ID", "VetRecord_ID")
            tableMapping.ColumnMappings.Add("VetRecord_K9", "VetRecord_K9")
            tableMapping.ColumnMappings.Add("VetRecord_Date", "VetRecord_Date")
            tableMapping.ColumnMappings.Add("VetRecord_Type", "VetRecord_Type")
            tableMapping.ColumnMappings.Add("VetRecord_Meds", "VetRecord_Meds")
            tableMapping.ColumnMappings.Add("VetRecord_ExpRecExists", "VetRecord_ExpRecExists")
            tableMapping.ColumnMappings.Add("VetRecord_Notes", "VetRecord_Notes")
            tableMapping.ColumnMappings.Add("VetRecord_Instr", "VetRecord_Instr")
            tableMapping.ColumnMappings.Add("VetRecord_ExpenseId", "VetRecord_ExpenseId")
            tableMapping.ColumnMappings.Add("VetRecord_Handler", "VetRecord_Handler")
            tableMapping.ColumnMappings.Add("VetRecord_NextVisit", "VetRecord_NextVisit")
            tableMapping.ColumnMappings.Add("VetRecord_Vet", "VetRecord_Vet")
            tableMapping.ColumnMappings.Add("Vet_IsNew", "Vet_IsNew")
            tableMapping.ColumnMappings.Add("Vet_Stamp", "Vet_Stamp")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes by key only. The original VetRecord_ID is matched, so a record whose key was
            ' edited in memory before deletion is still found under its stored value.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `vettreatment` WHERE (`VetRecord_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' DataRowVersion.Original binds the key as it was when loaded or last accepted. Size 0
            ' lets the provider size the value itself.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VetRecord_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The fourteen ? placeholders are filled by position, so the parameters added below
            ' must keep exactly this column order. Reordering either list would write values into
            ' the wrong columns without any error when the types happen to convert.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `vettreatment` (`VetRecord_ID`, `VetRecord_K9`, `VetRecord_Date`, `V" & _
                "etRecord_Type`, `VetRecord_Meds`, `VetRecord_ExpRecExists`, `VetRecord_Notes`, `" & _
                "VetRecord_Instr`, `VetRecord_ExpenseId`, `VetRecord_Handler`, `VetRecord_NextVis" & _
                "it`, `VetRecord_Vet`, `Vet_IsNew`, `Vet_Stamp`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, " & _
                "?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read each column's Current version. Dates are bound as Date, the
            ' two flags as Boolean and the rest as text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Meds", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Meds", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_ExpRecExists", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ExpRecExists", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Notes and Instr are bound as LongVarWChar, the long-text type, unlike the VarWChar
            ' used for the other text columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Notes", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Notes", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Instr", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Instr", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_ExpenseId", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ExpenseId", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' VetRecord_NextVisit is bound as a Date just like VetRecord_Date and Vet_Stamp.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_NextVisit", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_NextVisit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Vet", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Vet", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Vet_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Vet_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Vet_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Vet_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes all fourteen columns from current values, VetRecord_ID included, while
            ' WHERE uses the original VetRecord_ID, so an edit may rename the key. Only the key is
            ' compared; no other original column value is checked.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `vettreatment` SET `VetRecord_ID` = ?, `VetRecord_K9` = ?, `VetRecord_Dat" & _
                "e` = ?, `VetRecord_Type` = ?, `VetRecord_Meds` = ?, `VetRecord_ExpRecExists` = ?" & _
                ", `VetRecord_Notes` = ?, `VetRecord_Instr` = ?, `VetRecord_ExpenseId` = ?, `VetR" & _
                "ecord_Handler` = ?, `VetRecord_NextVisit` = ?, `VetRecord_Vet` = ?, `Vet_IsNew` " & _
                "= ?, `Vet_Stamp` = ? WHERE (`VetRecord_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The first fourteen parameters follow the SET list in order. The final, fifteenth
            ' parameter belongs to the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Meds", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Meds", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_ExpRecExists", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ExpRecExists", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Notes", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Notes", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Instr", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Instr", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_ExpenseId", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ExpenseId", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_NextVisit", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_NextVisit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Vet", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Vet", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Vet_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Vet_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Vet_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Vet_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' For a row loaded with VetRecord_ID "A" and edited to "B", the first parameter
            ' carries "B" into SET and this one carries "A" into WHERE.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VetRecord_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Only created, not opened. DbDataAdapter opens a closed connection for each Fill or
            ' Update and closes it afterwards.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from My.Settings each time a default connection is
            ' built.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' The bound 11 is the highest index, giving twelve slots, 0 to 11. A new query needs a
            ' larger bound here and its own Fill method.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(11) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0, used by the plain Fill method, already filters on VetRecord_K9. The
            ' unfiltered read is index 1.
            Me._commandCollection(0).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_K9 = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Fixed-length WChar of size 50. The Fill method sets its Value before each run.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_K9", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' The unfiltered read of all fourteen columns, with no parameters. FillByShowAll uses
            ' it.
            Me._commandCollection(1).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2 filters on VetRecord_Handler. FillByHandler uses it.
            Me._commandCollection(2).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_Handler = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Index 3 filters on VetRecord_Type. FillByType uses it.
            Me._commandCollection(3).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_Type = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Index 4 applies the SQL Year() function to VetRecord_Date, so the filter compares a
            ' whole-number year rather than a date.
            Me._commandCollection(4).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (Year(VetRecord_Date) = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' Bound to an expression, not a column, so SourceColumn is empty. Decimal is a value
            ' type, so unlike the string filters this parameter can never be sent as DBNull.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Index 5 combines the handler filter with the year. The handler is the first
            ' placeholder and the year the second.
            Me._commandCollection(5).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_Handler = ?) AND (Year(VetRecord_Date) = ?)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The name Param2 does not affect binding. This value fills the second ? (the year)
            ' because it is the second parameter added.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Index 6 filters by VetRecord_K9 and year, in that placeholder order.
            Me._commandCollection(6).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_K9 = ?) AND (Year(VetRecord_Date) = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_K9", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Index 7 filters by VetRecord_Type and year, in that placeholder order.
            Me._commandCollection(7).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_Type = ?) AND (Year(VetRecord_Date) = ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Index 8 applies Month() and Year() to the same date. Month() yields 1 to 12, so a
            ' month value outside that range, such as 13, loads no rows.
            Me._commandCollection(8).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (Month(VetRecord_Date) = ?) AND (Year(VetRecord_Date) = ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            ' The first parameter fills the Month() placeholder and the second fills the Year()
            ' placeholder.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Index 9 has three placeholders in this order: handler, month, year.
            Me._commandCollection(9).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_Handler = ?) AND (Month(VetRecord_Date) = ?) AN" & _
                "D (Year(VetRecord_Date) = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Handler", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Param2 is the second parameter added, so it fills the Month() placeholder. Param3
            ' fills the Year() placeholder.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Index 10 has the same three-part shape with VetRecord_K9 in place of the handler:
            ' K9, month, year.
            Me._commandCollection(10).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_K9 = ?) AND (Month(VetRecord_Date) = ?) AND (Ye" & _
                "ar(VetRecord_Date) = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_K9", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Index 11 uses VetRecord_Type, then month, then year.
            Me._commandCollection(11).CommandText = "SELECT VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Med" & _
                "s, VetRecord_ExpRecExists, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId" & _
                ", VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet, Vet_IsNew, Vet_Stamp FR" & _
                "OM vettreatment WHERE (VetRecord_Type = ?) AND (Month(VetRecord_Date) = ?) AND (" & _
                "Year(VetRecord_Date) = ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VetRecord_Type", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "VetRecord_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' The default fill for designers, but it is filtered: it loads only records whose
        ''' VetRecord_K9 equals the argument. It returns the number of rows that DbDataAdapter.Fill
        ''' fetched in this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_K9 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing argument is sent as DBNull. Since "= NULL" is never true in SQL, the call
            ' loads no rows.
            If (VetRecord_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_K9, String)
            End If
            ' The table is cleared after binding but before the query runs, so a query that throws
            ' still leaves the table empty when ClearBeforeFill is True.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The only fill without a filter. It runs query 1 and returns the count of rows fetched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByShowAll(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandler(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_Handler As String) As Integer
            ' Runs query 2. A Nothing handler becomes DBNull and matches no rows.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (VetRecord_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByType(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_Type As String) As Integer
            ' Runs query 3 with the type string. Nothing becomes DBNull and matches no rows.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (VetRecord_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_Type, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 4. Param1 is compared with Year(VetRecord_Date), so a fractional value such
        ''' as 2.5 matches nothing because Year() yields a whole number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByYear(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal Param1 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' Needs no null branch because Decimal cannot be Nothing.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 5. The handler is bound first and Param2, the year, second, matching the
        ''' placeholder order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandlerYear(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_Handler As String, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (VetRecord_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_Handler, String)
            End If
            ' Bound by index 1, not by name, so it must stay the second value assigned to this
            ' query.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 6. VetRecord_K9 is bound first (Nothing becomes DBNull and matches no rows)
        ''' and Param2 second as the year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByK9Year(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_K9 As String, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (VetRecord_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_K9, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 7 with the type bound first and Param2 second as the year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeYear(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_Type As String, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (VetRecord_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_Type, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 8. Param1 is the month and Param2 the year; for example, Param1 = 7 loads
        ''' only the July records of the year given in Param2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByMonthYear(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal Param1 As Decimal, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            ' Swapping these two assignments would compare the month argument against Year() and
            ' the year against Month(), which for a normal year value finds no rows.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 9. The handler fills parameter 0, Param2 the month and Param3 the year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandlerMonthYear(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_Handler As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (VetRecord_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_Handler, String)
            End If
            ' Param2 is the month here, while in FillByHandlerYear Param2 is the year. Each query
            ' binds by position, so the same name means different things across methods.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 10 with K9, month and year bound in that order. A Nothing K9 becomes DBNull
        ''' and loads no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByK9MonthYear(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_K9 As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (VetRecord_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_K9, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs query 11 with type, month and year bound in that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeMonthYear(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable, ByVal VetRecord_Type As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (VetRecord_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VetRecord_Type, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes every Added, Modified and Deleted row through the commands built in InitAdapter,
        ''' whichever filter loaded them, and returns the number of rows written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.vettreatmentDataTable) As Integer
            ' DbDataAdapter raises DBConcurrencyException when an update or delete affects no row,
            ' for example when the original VetRecord_ID is no longer stored.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
