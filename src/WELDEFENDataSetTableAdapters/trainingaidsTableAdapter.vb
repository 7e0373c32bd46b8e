Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class trainingaidsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first read of Adapter, not in the constructor. It is declared WithEvents so a
        ''' Handles clause in this partial class can subscribe to the adapter's events. It carries
        ''' only the insert, update and delete commands; Fill attaches the select command on each
        ''' call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until the Connection getter or setter first runs. Every command built
        ''' later takes whatever this field holds at that moment, so if Connection is set before the
        ''' first Fill or Update, the default connection is never created.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the query commands that Fill can run. InitCommandCollection fills it with exactly
        ''' one entry, the full-table SELECT at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing store for ClearBeforeFill. The constructor sets it to True, so a new adapter
        ''' empties the target table before each fill unless the caller turns this off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only sets ClearBeforeFill. The adapter, connection and commands are all created lazily
        ''' on first use, so constructing this component does not touch the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' The first read runs InitAdapter, which reads Connection, so this property can also
        ''' create the default connection. Later reads return the same adapter instance.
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
        ''' One connection is shared by the three adapter commands and the select command. The
        ''' getter creates a connection from the application settings when none is set, but does not
        ''' open it. The data adapter opens a closed connection itself around Fill and Update and
        ''' closes it again afterwards.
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
                ' The field must be assigned before Adapter or CommandCollection is read. If they
                ' are not built yet, their Init methods read Connection, and because the field
                ' already holds the new value they are created with it. Example: a new instance
                ' given connection C runs InitAdapter on the next line, and all three adapter
                ' commands end up bound to C without a default connection ever being made.
                Me._connection = value
                ' Repoint each adapter command that exists. The null checks skip any command that
                ' is not set.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walk every query command, currently only the SELECT at index 0, so Fill also
                ' runs on the new connection.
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
        ''' Lazily built array of query commands. It is Protected so a derived class can run them.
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
        ''' When True, Fill clears the table first, so the table ends up holding exactly what the
        ''' query returned. When False, Fill adds to the existing rows. If the typed table defines a
        ''' primary key, an incoming row with a matching key refreshes the existing row instead of
        ''' being duplicated.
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
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' The mapping tells the data adapter that the unnamed result set, which ADO.NET calls
            ' "Table", fills the typed trainingaids table. Each entry below pairs a result column
            ' with the DataColumn of the same name. A column added to or renamed in the SELECT
            ' needs a matching entry here.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "trainingaids"
            tableMapping.ColumnMappings.Add("TngAids_ID", "TngAids_ID")
            tableMapping.ColumnMappings.Add("TngAids_Type", "TngAids_Type")
            tableMapping.ColumnMappings.Add("TngAids_Wgt", "TngAids_Wgt")
            tableMapping.ColumnMappings.Add("TngAids_ContainerWgt", "TngAids_ContainerWgt")
            tableMapping.ColumnMappings.Add("TngAids_DateRec", "TngAids_DateRec")
            tableMapping.ColumnMappings.Add("TngAids_RecFrom", "TngAids_RecFrom")
            tableMapping.ColumnMappings.Add("TngAids_OrigCaseNum", "TngAids_OrigCaseNum")
            tableMapping.ColumnMappings.Add("TngAids_AssnTo", "TngAids_AssnTo")
            tableMapping.ColumnMappings.Add("TngAids_AssDate", "TngAids_AssDate")
            tableMapping.ColumnMappings.Add("TngAids_FinWgt", "TngAids_FinWgt")
            tableMapping.ColumnMappings.Add("TngAids_DateRet", "TngAids_DateRet")
            tableMapping.ColumnMappings.Add("TngAids_RetTo", "TngAids_RetTo")
            tableMapping.ColumnMappings.Add("TngAids_ContainerType", "TngAids_ContainerType")
            tableMapping.ColumnMappings.Add("TngAids_WgtUnit", "TngAids_WgtUnit")
            tableMapping.ColumnMappings.Add("TngAids_ContWgtUnit", "TngAids_ContWgtUnit")
            tableMapping.ColumnMappings.Add("TngAids_Active", "TngAids_Active")
            tableMapping.ColumnMappings.Add("extra1", "extra1")
            tableMapping.ColumnMappings.Add("extra2", "extra2")
            tableMapping.ColumnMappings.Add("TngAids_IsNew", "TngAids_IsNew")
            tableMapping.ColumnMappings.Add("TngAids_Stamp", "TngAids_Stamp")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Delete matches a row only on its original TngAids_ID, so it succeeds even if other
            ' columns changed in the database since the fill. If no row has that ID, zero rows are
            ' affected, and by default the data adapter raises a concurrency exception for that
            ' row.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `trainingaids` WHERE (`TngAids_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The arguments are: name, OleDb type, size 0 (so the size comes from the value),
            ' input direction, precision and scale 0, source column, row version, no null mapping
            ' and no fixed value. DataRowVersion.Original binds the ID as it was when loaded,
            ' which is the only version a deleted row still has.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TngAids_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' OleDb binds ? placeholders by position, not by parameter name. The twenty parameters
            ' added below must therefore follow exactly the column order of this statement; moving
            ' one line sends values into the wrong columns.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `trainingaids` (`TngAids_ID`, `TngAids_Type`, `TngAids_Wgt`, `TngAid" & _
                "s_ContainerWgt`, `TngAids_DateRec`, `TngAids_RecFrom`, `TngAids_OrigCaseNum`, `T" & _
                "ngAids_AssnTo`, `TngAids_AssDate`, `TngAids_FinWgt`, `TngAids_DateRet`, `TngAids" & _
                "_RetTo`, `TngAids_ContainerType`, `TngAids_WgtUnit`, `TngAids_ContWgtUnit`, `Tng" & _
                "Aids_Active`, `extra1`, `extra2`, `TngAids_IsNew`, `TngAids_Stamp`) VALUES (?, ?" & _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current row version, meaning the values as they now stand
            ' in the DataTable. That includes TngAids_ID, which the caller must fill in because
            ' the statement lists that column explicitly.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Wgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ContainerWgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ContainerWgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_DateRec", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_DateRec", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_RecFrom", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_RecFrom", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_OrigCaseNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_OrigCaseNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_AssnTo", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_AssnTo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_AssDate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_AssDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_FinWgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_FinWgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_DateRet", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_DateRet", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_RetTo", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_RetTo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ContainerType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ContainerType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_WgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_WgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ContWgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ContWgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Active", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Active", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("extra1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "extra1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("extra2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "extra2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The OleDb types chosen here, such as Boolean and Date, decide how the provider
            ' converts each row value. They need to agree with the column types of the typed table
            ' and the database.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list writes the current ID while the WHERE clause uses the original one, so
            ' an edited key is saved. Example: a row loaded with TngAids_ID "A1" and changed to
            ' "A2" binds "A2" to the first placeholder and "A1" to the last, so the stored row
            ' moves from A1 to A2.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `trainingaids` SET `TngAids_ID` = ?, `TngAids_Type` = ?, `TngAids_Wgt` = " & _
                "?, `TngAids_ContainerWgt` = ?, `TngAids_DateRec` = ?, `TngAids_RecFrom` = ?, `Tn" & _
                "gAids_OrigCaseNum` = ?, `TngAids_AssnTo` = ?, `TngAids_AssDate` = ?, `TngAids_Fi" & _
                "nWgt` = ?, `TngAids_DateRet` = ?, `TngAids_RetTo` = ?, `TngAids_ContainerType` =" & _
                " ?, `TngAids_WgtUnit` = ?, `TngAids_ContWgtUnit` = ?, `TngAids_Active` = ?, `ext" & _
                "ra1` = ?, `extra2` = ?, `TngAids_IsNew` = ?, `TngAids_Stamp` = ? WHERE (`TngAids" & _
                "_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Twenty Current-version parameters come first in SET order, followed by one
            ' Original-version key for the WHERE clause. This order must match the placeholders in
            ' the statement.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Wgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Wgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ContainerWgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ContainerWgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_DateRec", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_DateRec", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_RecFrom", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_RecFrom", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_OrigCaseNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_OrigCaseNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_AssnTo", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_AssnTo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_AssDate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_AssDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_FinWgt", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_FinWgt", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_DateRet", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_DateRet", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_RetTo", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_RetTo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ContainerType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ContainerType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_WgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_WgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_ContWgtUnit", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ContWgtUnit", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Active", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Active", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("extra1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "extra1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("extra2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "extra2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TngAids_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Last placeholder: the key as loaded, read from DataRowVersion.Original even though
            ' TngAids_ID also appears above with its current value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TngAids_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TngAids_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        ''' <summary>
        ''' Called only from the Connection getter when the field is empty. It reads the connection
        ''' string from application settings each time a default connection is built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' OleDbCommand(0) {} declares an array with upper bound 0, that is, one element. Fill
            ' relies on index 0 holding the SELECT.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Unfiltered query returning every row of trainingaids with the same twenty columns
            ' that the mapping and the insert and update commands use. Because it takes no
            ' parameters, Fill needs none either.
            Me._commandCollection(0).CommandText = "SELECT TngAids_ID, TngAids_Type, TngAids_Wgt, TngAids_ContainerWgt, TngAids_Date" & _
                "Rec, TngAids_RecFrom, TngAids_OrigCaseNum, TngAids_AssnTo, TngAids_AssDate, TngA" & _
                "ids_FinWgt, TngAids_DateRet, TngAids_RetTo, TngAids_ContainerType, TngAids_WgtUn" & _
                "it, TngAids_ContWgtUnit, TngAids_Active, extra1, extra2, TngAids_IsNew, TngAids_" & _
                "Stamp FROM trainingaids"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Fill attaches the SELECT as the adapter's select command, clears the table if
        ''' ClearBeforeFill is set, then lets the data adapter read the rows. It returns the number
        ''' of rows added or refreshed, which is 0 when the database table is empty. Passing Nothing
        ''' with ClearBeforeFill True fails at Clear before any query runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.trainingaidsDataTable) As Integer
            ' The select command is assigned on every call rather than in InitAdapter, so the
            ' adapter always runs whatever is currently at index 0.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' With ClearBeforeFill False and no primary key on the typed table, each repeated call
            ' appends another full copy of every row.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Update sends every pending change in the table. The data adapter runs InsertCommand for
        ''' Added rows, UpdateCommand for Modified rows and DeleteCommand for Deleted rows. It
        ''' accepts changes on each row it saves and returns the count of rows affected. Unchanged
        ''' rows send nothing, so an unmodified table returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.trainingaidsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
