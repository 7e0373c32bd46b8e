Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class BoloTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter and never replaced afterwards; it is declared
        ''' WithEvents so its row-update events can be handled with Handles clauses, and it holds
        ''' the table mapping plus the insert, update and delete commands used by Update.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Shared by every command this class builds, because each Init routine reads the
        ''' Connection property rather than making its own connection; it stays Nothing until the
        ''' first read of Connection or until a caller assigns one.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the query commands. InitCommandCollection puts exactly one SELECT in slot 0, and
        ''' Fill reads that slot.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. The constructor sets it to True, so a new adapter
        ''' empties the target table on each Fill.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            ' Goes through the property setter rather than the field, so each instance starts with
            ' clearing turned on. Set it to False to let repeated Fill calls add to rows already
            ' in the table.
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Builds the adapter lazily on first use. Because InitAdapter reads Connection, this first
        ''' access can also create the connection from the application settings.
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
        ''' Within the assembly, lets callers read or swap the connection that every command uses.
        ''' The getter builds a connection from settings on first read.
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
                ' The field is stored before Adapter is touched. If the adapter does not exist
                ' yet, InitAdapter then reads Connection and picks up this new value instead of
                ' building one from settings.
                Me._connection = value
                ' The setter updates the commands one by one because each command keeps its own
                ' reference to a connection. Changing only the field would leave existing commands
                ' pointing at the old connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection here also builds the SELECT command if it is missing,
                ' so the query ends up bound to the new connection too.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so derived classes can reach the query commands. Like the other properties, it
        ''' builds its contents on first read.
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
        ''' Read by Fill on every call. True empties the table first; False keeps existing rows, and
        ''' incoming rows then merge by the table's primary key if the table has one.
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
        
        ''' <summary>
        ''' Sets up the column mapping and the three write commands that DataAdapter.Update runs.
        ''' Added rows go through InsertCommand, modified rows through UpdateCommand, and deleted
        ''' rows through DeleteCommand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' Maps the source result named "Table", which is the adapter's default source name,
            ' onto the dataset table "Bolo". Every column keeps the same name on both sides.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Bolo"
            tableMapping.ColumnMappings.Add("Bolo_ID", "Bolo_ID")
            tableMapping.ColumnMappings.Add("Bolo_Name", "Bolo_Name")
            tableMapping.ColumnMappings.Add("Bolo_DOB", "Bolo_DOB")
            tableMapping.ColumnMappings.Add("Bolo_SSN", "Bolo_SSN")
            tableMapping.ColumnMappings.Add("Bolo_Gender", "Bolo_Gender")
            tableMapping.ColumnMappings.Add("Bolo_Race", "Bolo_Race")
            tableMapping.ColumnMappings.Add("Bolo_Hgt", "Bolo_Hgt")
            tableMapping.ColumnMappings.Add("Bolo_Wgt", "Bolo_Wgt")
            tableMapping.ColumnMappings.Add("Bolo_EyeColor", "Bolo_EyeColor")
            tableMapping.ColumnMappings.Add("Bolo_HairColor", "Bolo_HairColor")
            tableMapping.ColumnMappings.Add("BoloVeh_ID", "BoloVeh_ID")
            tableMapping.ColumnMappings.Add("Bolo_Reason", "Bolo_Reason")
            tableMapping.ColumnMappings.Add("Bolo_Notes", "Bolo_Notes")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes by key alone, so a row is removed even if its other columns changed in the
            ' database since it was loaded.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Bolo` WHERE (`Bolo_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The parameter reads the Original version of Bolo_ID because a deleted row has no
            ' Current version. Size, precision and scale are 0, so the provider infers them from
            ' the value it is given.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Bolo_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            ' The insert supplies all 13 columns, including Bolo_ID, so each new row must already
            ' carry its key value when Update runs.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' With OLE DB text commands, the ? placeholders bind by position, not by parameter
            ' name. The Parameters.Add calls below must therefore follow this column order
            ' exactly, or values land in the wrong columns.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Bolo` (`Bolo_ID`, `Bolo_Name`, `Bolo_DOB`, `Bolo_SSN`, `Bolo_Gender" & _
                "`, `Bolo_Race`, `Bolo_Hgt`, `Bolo_Wgt`, `Bolo_EyeColor`, `Bolo_HairColor`, `Bolo" & _
                "Veh_ID`, `Bolo_Reason`, `Bolo_Notes`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
                ", ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter takes its value from the Current version of the named source column
            ' at update time. The value argument is Nothing because the adapter fills it in row by
            ' row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Name", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Name", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Bolo_DOB is the only column sent as a date. Every other column, including Bolo_Hgt
            ' and Bolo_Wgt, is sent as variable-length Unicode text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_DOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_SSN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Gender", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Gender", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Race", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Race", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Hgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Hgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Wgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_EyeColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_EyeColor", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_HairColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_HairColor", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BoloVeh_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "BoloVeh_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Reason", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Reason", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Notes", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Notes", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Has 14 placeholders: 13 in SET and one in WHERE. It rewrites every column, Bolo_ID
            ' included, and the WHERE clause compares only the key.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Bolo` SET `Bolo_ID` = ?, `Bolo_Name` = ?, `Bolo_DOB` = ?, `Bolo_SSN` = ?" & _
                ", `Bolo_Gender` = ?, `Bolo_Race` = ?, `Bolo_Hgt` = ?, `Bolo_Wgt` = ?, `Bolo_EyeC" & _
                "olor` = ?, `Bolo_HairColor` = ?, `BoloVeh_ID` = ?, `Bolo_Reason` = ?, `Bolo_Note" & _
                "s` = ? WHERE (`Bolo_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The first 13 parameters match the SET list in order and read Current values.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Name", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Name", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_DOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_SSN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Gender", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Gender", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Race", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Race", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Hgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Hgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Wgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_EyeColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_EyeColor", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_HairColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_HairColor", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BoloVeh_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "BoloVeh_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Reason", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Reason", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bolo_Notes", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_Notes", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The 14th parameter fills the WHERE placeholder from the Original key, so changing a
            ' key still finds the stored row. For example, a row loaded as "A1" and edited to "A2"
            ' runs SET Bolo_ID = 'A2' ... WHERE Bolo_ID = 'A1'. If no row matches, the data
            ' adapter reports a concurrency error by default.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Bolo_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Bolo_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' Creates the connection but does not open it. Fill and Update open a closed connection
        ''' themselves and close it again afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from the application's settings. Changing that setting
            ' changes the database for every adapter that builds its own connection this way.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds a one-slot array. The bound is 0, so its length is 1, and it is bound to the
        ''' shared connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects the same 13 columns that the table mapping lists, with no WHERE clause, so
            ' Fill loads every row of Bolo.
            Me._commandCollection(0).CommandText = "SELECT Bolo_ID, Bolo_Name, Bolo_DOB, Bolo_SSN, Bolo_Gender, Bolo_Race, Bolo_Hgt," & _
                " Bolo_Wgt, Bolo_EyeColor, Bolo_HairColor, BoloVeh_ID, Bolo_Reason, Bolo_Notes FR" & _
                "OM Bolo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Marked as the default fill method for data-binding tools. It returns the count the data
        ''' adapter reports as added or refreshed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.BoloDataTable) As Integer
            ' The select command is assigned on every call rather than once, so Fill always runs
            ' slot 0 even if SelectCommand was changed elsewhere.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' dataTable must not be Nothing here, since Clear is called on it directly. Clearing
            ' removes rows without marking them deleted, so a later Update sends no DELETE for
            ' them.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' For example, with ClearBeforeFill True and five rows in Bolo, the table ends up
            ' holding exactly those five rows and the call returns 5.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes back every changed row of the table, picking the insert, update or delete command
        ''' from each row's state. Unchanged rows are skipped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.BoloDataTable) As Integer
            ' Returns the number of rows written. When the update succeeds, the adapter accepts
            ' each row's changes, so the Original values become the new Current ones for the next
            ' Update.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
