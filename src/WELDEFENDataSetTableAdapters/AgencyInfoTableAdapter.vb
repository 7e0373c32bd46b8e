Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AgencyInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Data adapter built on first read of the Adapter property. It carries the table mapping
        ''' and the delete, insert and update commands. WithEvents lets handlers attach to its
        ''' events through Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' One connection shared by every command of this adapter. It is created on first read of
        ''' Connection from the application setting, or replaced through the Connection setter,
        ''' which repoints all commands at once.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Query commands, built on first read of CommandCollection. Slot 0 holds the SELECT that
        ''' Fill assigns as the adapter's select command.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading. When False, the table's
        ''' existing rows are not cleared first.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Calls the Component base constructor before this type's own default is set.
            MyBase.New()
            ' Defaults to True, so calling Fill twice on the same table leaves one copy of the
            ' AgencyInfo rows rather than stacking a second load on the first.
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Private, so other classes reach the adapter only through Fill and Update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The adapter and its three commands are built only when first needed. InitAdapter
                ' reads Connection, so that read also creates the connection if none was set yet.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so code in the same assembly can share one connection across several adapters,
        ''' for example to run them inside one transaction on that connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' A connection is only created from settings when nothing was assigned before the
                ' first read.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is set before Adapter is read below. If the adapter does not exist
                ' yet, InitAdapter then reads Connection and picks up this new value instead of
                ' creating a second connection from settings.
                Me._connection = value
                ' Each of the three change commands is repointed only if it exists. Reading
                ' Adapter here builds all three, so after this setter they all use the new
                ' connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the query commands if they are absent, and
                ' InitCommandCollection reads Connection, which already returns the new value.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Empty slots are skipped. InitCommandCollection fills its single slot, so
                    ' with the current array every command is updated.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived adapter can add or reuse query commands through the same lazily
        ''' built array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Callers set this to False before Fill when they want the loaded rows added without the
        ''' table being emptied first.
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
            ' The adapter is created without a select command. Fill assigns one on each call, and
            ' Update needs only the delete, insert and update commands set below.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' The provider names the first result set "Table". This mapping routes that result
            ' into the dataset's AgencyInfo table.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AgencyInfo"
            ' Each column maps to the same name, 26 in all, matching the 26 columns of the SELECT.
            ' A column added to the query must also be added here, or the adapter will not route
            ' its values by this mapping.
            tableMapping.ColumnMappings.Add("AGY_ID", "AGY_ID")
            tableMapping.ColumnMappings.Add("AGY_AgencyName", "AGY_AgencyName")
            tableMapping.ColumnMappings.Add("AGY_Address1", "AGY_Address1")
            tableMapping.ColumnMappings.Add("AGY_URL", "AGY_URL")
            tableMapping.ColumnMappings.Add("AGY_Email", "AGY_Email")
            tableMapping.ColumnMappings.Add("AGY_Phone", "AGY_Phone")
            tableMapping.ColumnMappings.Add("AGY_FAX", "AGY_FAX")
            tableMapping.ColumnMappings.Add("AGY_Administrator", "AGY_Administrator")
            tableMapping.ColumnMappings.Add("AGY_REG1", "AGY_REG1")
            tableMapping.ColumnMappings.Add("AGY_REG2", "AGY_REG2")
            tableMapping.ColumnMappings.Add("AGY_REG3", "AGY_REG3")
            tableMapping.ColumnMappings.Add("AGY_REG4", "AGY_REG4")
            tableMapping.ColumnMappings.Add("AGY_REG5", "AGY_REG5")
            tableMapping.ColumnMappings.Add("AGY_CurrentDate", "AGY_CurrentDate")
            tableMapping.ColumnMappings.Add("AGY_Registered", "AGY_Registered")
            tableMapping.ColumnMappings.Add("AGY_Uses", "AGY_Uses")
            tableMapping.ColumnMappings.Add("AGY_BudgetYR", "AGY_BudgetYR")
            tableMapping.ColumnMappings.Add("AGY_Pref1", "AGY_Pref1")
            tableMapping.ColumnMappings.Add("AGY_Pref2", "AGY_Pref2")
            tableMapping.ColumnMappings.Add("AGY_Pref3", "AGY_Pref3")
            tableMapping.ColumnMappings.Add("AGY_Pref4", "AGY_Pref4")
            tableMapping.ColumnMappings.Add("AGY_TempRegDate", "AGY_TempRegDate")
            tableMapping.ColumnMappings.Add("AGY_FinalREG", "AGY_FinalREG")
            tableMapping.ColumnMappings.Add("AGY_BudgStart", "AGY_BudgStart")
            tableMapping.ColumnMappings.Add("AGY_BudgEnd", "AGY_BudgEnd")
            tableMapping.ColumnMappings.Add("AGY_BAKPathName", "AGY_BAKPathName")
            ' Without this mapping in the adapter, Fill and Update would look for a dataset table
            ' named "Table" instead of AgencyInfo.
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            ' Reading Connection here creates the shared connection if it does not exist yet.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The row is found by its key alone. If no row has that AGY_ID, the adapter sees zero
            ' rows affected and raises a DBConcurrencyException.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `AgencyInfo` WHERE (`AGY_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' OleDb binds "?" markers by position, not by name, so the name is only a label. The
            ' value comes from the row's Original version, so a row whose key was edited still
            ' deletes the stored record under its old key.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_AGY_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' AGY_ID is not in the column list, so the database supplies it. The command reads
            ' nothing back, so the local row keeps the AGY_ID it already had until the table is
            ' filled again.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `AgencyInfo` (`AGY_AgencyName`, `AGY_Address1`, `AGY_URL`, `AGY_Emai" & _
                "l`, `AGY_Phone`, `AGY_FAX`, `AGY_Administrator`, `AGY_REG1`, `AGY_REG2`, `AGY_RE" & _
                "G3`, `AGY_REG4`, `AGY_REG5`, `AGY_CurrentDate`, `AGY_Registered`, `AGY_Uses`, `A" & _
                "GY_BudgetYR`, `AGY_Pref1`, `AGY_Pref2`, `AGY_Pref3`, `AGY_Pref4`, `AGY_TempRegDa" & _
                "te`, `AGY_FinalREG`, `AGY_BudgStart`, `AGY_BudgEnd`, `AGY_BAKPathName`) VALUES (" & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' The 25 insert parameters must be added in the same order as the columns in the
            ' INSERT text, because OleDb binds them by position. Inserting a column in one place
            ' and not the other shifts every later value into the wrong column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_AgencyName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_AgencyName", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Address1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Address1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_URL", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_URL", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Email", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Email", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Phone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Phone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_FAX", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_FAX", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Administrator", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Administrator", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG3", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG4", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG4", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG5", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG5", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Date columns use OleDbType.Date and AGY_Uses uses Single; every other column is
            ' VarWChar. A size of 0 lets the provider take the size from each value. Insert values
            ' come from the row's Current version.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_CurrentDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_CurrentDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Registered", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Registered", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Uses", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Uses", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BudgetYR", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BudgetYR", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref3", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref4", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref4", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_TempRegDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_TempRegDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_FinalREG", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_FinalREG", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BudgStart", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BudgStart", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BudgEnd", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BudgEnd", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BAKPathName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BAKPathName", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every non-key column is rewritten from the row's current values, and the row is
            ' found by AGY_ID only. Another user's change to other columns is overwritten without
            ' a concurrency error.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `AgencyInfo` SET `AGY_AgencyName` = ?, `AGY_Address1` = ?, `AGY_URL` = ?," & _
                " `AGY_Email` = ?, `AGY_Phone` = ?, `AGY_FAX` = ?, `AGY_Administrator` = ?, `AGY_" & _
                "REG1` = ?, `AGY_REG2` = ?, `AGY_REG3` = ?, `AGY_REG4` = ?, `AGY_REG5` = ?, `AGY_" & _
                "CurrentDate` = ?, `AGY_Registered` = ?, `AGY_Uses` = ?, `AGY_BudgetYR` = ?, `AGY" & _
                "_Pref1` = ?, `AGY_Pref2` = ?, `AGY_Pref3` = ?, `AGY_Pref4` = ?, `AGY_TempRegDate" & _
                "` = ?, `AGY_FinalREG` = ?, `AGY_BudgStart` = ?, `AGY_BudgEnd` = ?, `AGY_BAKPathN" & _
                "ame` = ? WHERE (`AGY_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The 25 SET parameters come first, in the order of the SET list, and use each row's
            ' Current version.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_AgencyName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_AgencyName", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Address1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Address1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_URL", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_URL", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Email", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Email", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Phone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Phone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_FAX", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_FAX", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Administrator", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Administrator", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG3", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG4", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG4", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_REG5", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_REG5", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_CurrentDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_CurrentDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Registered", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Registered", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Uses", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Uses", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BudgetYR", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BudgetYR", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref3", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_Pref4", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_Pref4", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_TempRegDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_TempRegDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_FinalREG", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_FinalREG", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BudgStart", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BudgStart", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BudgEnd", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BudgEnd", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AGY_BAKPathName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_BAKPathName", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Added last because the WHERE placeholder is the last "?" in the UPDATE text. It
            ' reads the Original AGY_ID, so an edited key still finds the stored row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_AGY_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AGY_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string is read from application settings only when the connection is
            ' first created. A later change to the setting does not reach a connection that
            ' already exists.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' The array bound 0 gives a one-element array. Only slot 0 exists for Fill to use.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE or ORDER BY, so Fill loads every AgencyInfo row in whatever order the
            ' database returns them.
            Me._commandCollection(0).CommandText = "SELECT AGY_ID, AGY_AgencyName, AGY_Address1, AGY_URL, AGY_Email, AGY_Phone, AGY_" & _
                "FAX, AGY_Administrator, AGY_REG1, AGY_REG2, AGY_REG3, AGY_REG4, AGY_REG5, AGY_Cu" & _
                "rrentDate, AGY_Registered, AGY_Uses, AGY_BudgetYR, AGY_Pref1, AGY_Pref2, AGY_Pre" & _
                "f3, AGY_Pref4, AGY_TempRegDate, AGY_FinalREG, AGY_BudgStart, AGY_BudgEnd, AGY_BA" & _
                "KPathName FROM AgencyInfo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.AgencyInfoDataTable) As Integer
            ' The select command is assigned on every call rather than once, so the adapter always
            ' queries with slot 0 even if it was used before.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill left at its default of True, an empty query result leaves the
            ' table empty rather than keeping rows from an earlier load.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' DataAdapter.Fill opens the connection if it is closed and closes it again
            ' afterwards. The return value is the number of rows added or refreshed in the table,
            ' so it is 0 when AgencyInfo is empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.AgencyInfoDataTable) As Integer
            ' Each changed row goes through the delete, insert or update command by its row state,
            ' in table order. The result is the number of rows affected. After a row saves
            ' successfully, its changes are accepted. A row that affects no records raises
            ' DBConcurrencyException, which stops the rows after it from being sent.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
