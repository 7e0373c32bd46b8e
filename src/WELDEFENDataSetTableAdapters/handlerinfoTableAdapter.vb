Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class handlerinfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first use through Adapter and kept for the life of this instance, so the
        ''' twenty-seven column mappings and the three change commands are set up once. WithEvents
        ''' allows adapter events to be handled with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' One connection object serves every command of this instance. It is created from settings
        ''' lazily, unless one is assigned first through Connection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Filled lazily by InitCommandCollection with a single select command at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; the constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            ' With True as the default, each Fill replaces the handlerinfo rows instead of adding
            ' to what the table already holds.
            Me.ClearBeforeFill = True
        End Sub
        
        ''' <summary>
        ''' Private, so outside code reaches the adapter's commands only through Fill and Update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' Reading this property triggers construction. Fill, Update and the Connection
                ' setter all go through it, so none of them calls InitAdapter directly.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so the connection can be read or replaced only from code in the same assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Creates a connection from settings only when none was assigned. It does not open
                ' it; the adapter opens and closes it during Fill and Update.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' Storing the value first matters: if Adapter or CommandCollection are still
                ' unbuilt, their initializers read Connection and so bind straight to this value.
                Me._connection = value
                ' Each change command is checked for null, so a command cleared from the adapter
                ' is skipped rather than dereferenced.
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
                ' Reading CommandCollection here builds it if needed and then rebinds each select
                ' command. The adapter's SelectCommand follows because Fill copies it from this
                ' array.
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
                ' Built on first read, so a derived class reading this protected property gets the
                ' populated array rather than Nothing.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Read only by Fill, so a change takes effect on the next Fill call.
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
        ''' Builds the adapter for handlerinfo: a table mapping for its twenty-seven columns, plus
        ''' delete, insert and update commands keyed on Handler_Info. OleDb fills ? markers by
        ''' position, so each command's parameters must be added in exactly the order its SQL lists
        ''' the columns. Adding, removing or reordering a column means changing the SQL text, the
        ''' parameter lists and the mapping together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the adapter's default source table name. Mapping it to handlerinfo, with
            ' each column mapped to itself, lets Fill and Update work against the typed table
            ' without renaming.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "handlerinfo"
            tableMapping.ColumnMappings.Add("Handler_Info", "Handler_Info")
            tableMapping.ColumnMappings.Add("Handler_Badge", "Handler_Badge")
            tableMapping.ColumnMappings.Add("Handler_Rank", "Handler_Rank")
            tableMapping.ColumnMappings.Add("Handler_DOB", "Handler_DOB")
            tableMapping.ColumnMappings.Add("Handler_SSN", "Handler_SSN")
            tableMapping.ColumnMappings.Add("Handler_StartDate", "Handler_StartDate")
            tableMapping.ColumnMappings.Add("Handler_Pic", "Handler_Pic")
            tableMapping.ColumnMappings.Add("Handler_Hphone", "Handler_Hphone")
            tableMapping.ColumnMappings.Add("Handler_IsOfficer", "Handler_IsOfficer")
            tableMapping.ColumnMappings.Add("Handler_CertState", "Handler_CertState")
            tableMapping.ColumnMappings.Add("Handler_Address", "Handler_Address")
            tableMapping.ColumnMappings.Add("Handler_City", "Handler_City")
            tableMapping.ColumnMappings.Add("Handler_PagerNum", "Handler_PagerNum")
            tableMapping.ColumnMappings.Add("Handler_PagerID", "Handler_PagerID")
            tableMapping.ColumnMappings.Add("Handler_District", "Handler_District")
            tableMapping.ColumnMappings.Add("Handler_Wphone", "Handler_Wphone")
            tableMapping.ColumnMappings.Add("Handler_Jurisdiction", "Handler_Jurisdiction")
            tableMapping.ColumnMappings.Add("Handler_WorkCity", "Handler_WorkCity")
            tableMapping.ColumnMappings.Add("Handler_Wstate", "Handler_Wstate")
            tableMapping.ColumnMappings.Add("Handler_EmergContact", "Handler_EmergContact")
            tableMapping.ColumnMappings.Add("Handler_ContactPhone", "Handler_ContactPhone")
            tableMapping.ColumnMappings.Add("Handler_Cell", "Handler_Cell")
            tableMapping.ColumnMappings.Add("Acct_Pass", "Acct_Pass")
            tableMapping.ColumnMappings.Add("Acct_Username", "Acct_Username")
            tableMapping.ColumnMappings.Add("Acct_Level", "Acct_Level")
            tableMapping.ColumnMappings.Add("Handler_DefaultK9", "Handler_DefaultK9")
            tableMapping.ColumnMappings.Add("Handler_LastLog", "Handler_LastLog")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Only the key is compared, so deleting a row removes the stored record no matter how
            ' its other columns have changed since it was read.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `handlerinfo` WHERE (`Handler_Info` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Bound to the Original version of Handler_Info, so a row whose key was edited before
            ' deletion still finds the record that was loaded.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Handler_Info", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Info", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' All twenty-seven columns are written, Handler_Info included, so a new row must carry
            ' its key value. The statement has exactly twenty-seven ? markers, one for each
            ' parameter added below.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `handlerinfo` (`Handler_Info`, `Handler_Badge`, `Handler_Rank`, `Han" & _
                "dler_DOB`, `Handler_SSN`, `Handler_StartDate`, `Handler_Pic`, `Handler_Hphone`, " & _
                "`Handler_IsOfficer`, `Handler_CertState`, `Handler_Address`, `Handler_City`, `Ha" & _
                "ndler_PagerNum`, `Handler_PagerID`, `Handler_District`, `Handler_Wphone`, `Handl" & _
                "er_Jurisdiction`, `Handler_WorkCity`, `Handler_Wstate`, `Handler_EmergContact`, " & _
                "`Handler_ContactPhone`, `Handler_Cell`, `Acct_Pass`, `Acct_Username`, `Acct_Leve" & _
                "l`, `Handler_DefaultK9`, `Handler_LastLog`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters in this list bind the row's Current values, and size 0 lets the provider
            ' take each length from the value itself.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Info", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Info", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Badge", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Badge", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Rank", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Rank", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Handler_DOB, Handler_StartDate and Handler_LastLog are bound as OleDb Date,
            ' Handler_IsOfficer as Boolean and Handler_Pic as binary. Every other column is sent
            ' as a Unicode string.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_DOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_SSN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_StartDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_StartDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' LongVarBinary carries the picture column as a byte array; with size 0 its length is
            ' taken from the value supplied.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Pic", Global.System.Data.OleDb.OleDbType.LongVarBinary, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Pic", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Hphone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Hphone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The flag column binds as Boolean. A DBNull in the row is sent as a database null, as
            ' for any other column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_IsOfficer", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_IsOfficer", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_CertState", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_CertState", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Address", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Address", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_City", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_City", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_PagerNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_PagerNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_PagerID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_PagerID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_District", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_District", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Wphone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Wphone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Jurisdiction", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Jurisdiction", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_WorkCity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_WorkCity", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Wstate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Wstate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_EmergContact", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_EmergContact", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_ContactPhone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_ContactPhone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Cell", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Cell", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Acct_Pass", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Acct_Pass", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Acct_Username", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Acct_Username", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Acct_Level", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Acct_Level", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_DefaultK9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_DefaultK9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The last of the twenty-seven insert parameters fills the final ? in VALUES. A new
            ' column must be appended to both the column list and this parameter list in the same
            ' position.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_LastLog", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_LastLog", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every column, including the key, is rewritten, and the WHERE uses the key as loaded.
            ' Editing Handler_Info from X to Y runs SET Handler_Info = Y ... WHERE Handler_Info =
            ' X. The statement has twenty-eight markers: twenty-seven in SET and one in WHERE.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `handlerinfo` SET `Handler_Info` = ?, `Handler_Badge` = ?, `Handler_Rank`" & _
                " = ?, `Handler_DOB` = ?, `Handler_SSN` = ?, `Handler_StartDate` = ?, `Handler_Pi" & _
                "c` = ?, `Handler_Hphone` = ?, `Handler_IsOfficer` = ?, `Handler_CertState` = ?, " & _
                "`Handler_Address` = ?, `Handler_City` = ?, `Handler_PagerNum` = ?, `Handler_Page" & _
                "rID` = ?, `Handler_District` = ?, `Handler_Wphone` = ?, `Handler_Jurisdiction` =" & _
                " ?, `Handler_WorkCity` = ?, `Handler_Wstate` = ?, `Handler_EmergContact` = ?, `H" & _
                "andler_ContactPhone` = ?, `Handler_Cell` = ?, `Acct_Pass` = ?, `Acct_Username` =" & _
                " ?, `Acct_Level` = ?, `Handler_DefaultK9` = ?, `Handler_LastLog` = ? WHERE (`Han" & _
                "dler_Info` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The first twenty-seven parameters follow the SET list in order and take the row's
            ' Current values.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Info", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Info", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Badge", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Badge", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Rank", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Rank", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_DOB", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_SSN", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_StartDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_StartDate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The binary picture value is rewritten on every update of the row, even when only
            ' another column changed.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Pic", Global.System.Data.OleDb.OleDbType.LongVarBinary, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Pic", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Hphone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Hphone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_IsOfficer", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_IsOfficer", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_CertState", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_CertState", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Address", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Address", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_City", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_City", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_PagerNum", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_PagerNum", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_PagerID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_PagerID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_District", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_District", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Wphone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Wphone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Jurisdiction", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Jurisdiction", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_WorkCity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_WorkCity", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Wstate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Wstate", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_EmergContact", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_EmergContact", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_ContactPhone", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_ContactPhone", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_Cell", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Cell", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Acct_Pass", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Acct_Pass", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Acct_Username", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Acct_Username", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Acct_Level", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Acct_Level", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_DefaultK9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_DefaultK9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' Ends the SET values; the only parameter after it is the key for the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Handler_LastLog", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_LastLog", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The twenty-eighth parameter reads Handler_Info from the Original row version. The
            ' update therefore targets the record by the key it was loaded with, even if the key
            ' itself was changed.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Handler_Info", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Handler_Info", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' Each adapter instance gets a fresh connection object whose string comes from the
            ' WELDEFENConnectionString setting. Two adapters share a connection only if the same
            ' one is assigned to both through Connection.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' OleDbCommand(0) declares upper bound 0, giving one slot; Fill reads that slot.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' An unfiltered select of all twenty-seven columns, in the same order as the table
            ' mapping, so every stored handlerinfo row is loaded.
            Me._commandCollection(0).CommandText = "SELECT Handler_Info, Handler_Badge, Handler_Rank, Handler_DOB, Handler_SSN, Hand" & _
                "ler_StartDate, Handler_Pic, Handler_Hphone, Handler_IsOfficer, Handler_CertState" & _
                ", Handler_Address, Handler_City, Handler_PagerNum, Handler_PagerID, Handler_Dist" & _
                "rict, Handler_Wphone, Handler_Jurisdiction, Handler_WorkCity, Handler_Wstate, Ha" & _
                "ndler_EmergContact, Handler_ContactPhone, Handler_Cell, Acct_Pass, Acct_Username" & _
                ", Acct_Level, Handler_DefaultK9, Handler_LastLog FROM handlerinfo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.handlerinfoDataTable) As Integer
            ' Copying the command in on each call keeps the adapter's SelectCommand bound to
            ' whatever connection was last set.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing happens before the query, so a failed select leaves the table empty. With
            ' ClearBeforeFill False, incoming rows merge by primary key if the table defines one;
            ' otherwise they are added alongside the existing rows.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill opens the connection only if it is closed and returns it to closed afterwards.
            ' The count returned is the number of rows added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.handlerinfoDataTable) As Integer
            ' Runs InsertCommand for Added rows, UpdateCommand for Modified rows and DeleteCommand
            ' for Deleted rows, then accepts the changes of each row that succeeded. It returns
            ' the number of rows changed. An update or delete affecting no rows throws
            ' DBConcurrencyException unless ContinueUpdateOnError is set.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
