Namespace DsTngReportTableAdapters
    
    '''<summary>
    '''Fills LogCiteTable, the daily log report: the Log entries of one user and day joined with their Cite rows (DailyLog.mdb).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class LogCiteTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of the Adapter property, not in the constructor, so a new instance
        ''' does no database work until Fill runs.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until the Connection getter first runs or a caller assigns a connection.
        ''' Every command in the command array is bound to whatever this field holds.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds one query command at index 0, built lazily by InitCommandCollection; Fill always
        ''' runs that entry.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Set to true by the constructor, so each Fill empties the target table before loading
        ''' unless a caller turns the flag off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The first access, normally from Fill, runs InitAdapter. Later reads reuse the
                ' same adapter and its table mapping.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Creating the connection here only sets its connection string; nothing is opened
                ' until the adapter fills.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before the loop for a reason. If the commands were never built,
                ' reading CommandCollection below runs InitCommandCollection, which reads
                ' Me.Connection and so already picks up the new value.
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Slots that are Nothing are skipped; with the single command built here, the
                    ' loop makes one assignment.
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
                ' Building the commands also forces the connection to be created, because
                ' InitCommandCollection reads Me.Connection.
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
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' DbDataAdapter.Fill names the first result set "Table", so this mapping routes the
            ' query's rows into LogCiteTable, with each column kept under its own name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LogCiteTable"
            ' Expr1 carries Log.Log_ID under an alias, because the join also returns Cite.Log_ID
            ' and that column takes the Log_ID name.
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            tableMapping.ColumnMappings.Add("Log_Start", "Log_Start")
            tableMapping.ColumnMappings.Add("Log_End", "Log_End")
            tableMapping.ColumnMappings.Add("Log_User", "Log_User")
            tableMapping.ColumnMappings.Add("Log_EntryType", "Log_EntryType")
            tableMapping.ColumnMappings.Add("Log_Entry", "Log_Entry")
            tableMapping.ColumnMappings.Add("Log_Stamp", "Log_Stamp")
            tableMapping.ColumnMappings.Add("Log_Location", "Log_Location")
            tableMapping.ColumnMappings.Add("Log_TngExists", "Log_TngExists")
            tableMapping.ColumnMappings.Add("Log_UseExists", "Log_UseExists")
            tableMapping.ColumnMappings.Add("Log_Reference", "Log_Reference")
            tableMapping.ColumnMappings.Add("Log_TngNum", "Log_TngNum")
            tableMapping.ColumnMappings.Add("Log_UseNum", "Log_UseNum")
            tableMapping.ColumnMappings.Add("Log_VetNum", "Log_VetNum")
            tableMapping.ColumnMappings.Add("Log_IsNew", "Log_IsNew")
            ' Expr2 is the aliased Cite.Cite_ID.
            tableMapping.ColumnMappings.Add("Expr2", "Expr2")
            ' This Log_ID comes from Cite, not Log, so it is null on rows for log entries that
            ' have no cite. Expr1 always holds the entry's own ID.
            tableMapping.ColumnMappings.Add("Log_ID", "Log_ID")
            tableMapping.ColumnMappings.Add("Cite_Number", "Cite_Number")
            tableMapping.ColumnMappings.Add("Cite_Charge", "Cite_Charge")
            tableMapping.ColumnMappings.Add("Cite_Type", "Cite_Type")
            tableMapping.ColumnMappings.Add("Cite_Name", "Cite_Name")
            tableMapping.ColumnMappings.Add("Cite_IdentNum", "Cite_IdentNum")
            tableMapping.ColumnMappings.Add("Cite_Date", "Cite_Date")
            tableMapping.ColumnMappings.Add("Cite_Stamp", "Cite_Stamp")
            tableMapping.ColumnMappings.Add("Cite_IsNew", "Cite_IsNew")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' Reads the DailyLogConnString application setting each time a connection is created
            ' here.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.DailyLogConnString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' The left outer join keeps log entries that have no cites. An entry with three cites
            ' yields three rows repeating its Log columns; an entry with none yields one row whose
            ' Cite columns are null. The start time must fall in the half-open range set by the
            ' two date parameters.
            Me._commandCollection(0).CommandText = "SELECT Log.Log_ID AS Expr1, Log.Log_Start, Log.Log_End, Log.Log_User, Log.Log_EntryType, Log.Log_Ent" & _
                "ry, Log.Log_Stamp, Log.Log_Location, Log.Log_TngExists, Log.Log_UseExists, Log.Log_Reference, Log.Lo" & _
                "g_TngNum, Log.Log_UseNum, Log.Log_VetNum, Log.Log_IsNew, Cite.Cite_ID AS Expr2, Cite.Log_ID, Cite.Ci" & _
                "te_Number, Cite.Cite_Charge, Cite.Cite_Type, Cite.Cite_Name, Cite.Cite_IdentNum, Cite.Cite_Date, Cit" & _
                "e.Cite_Stamp, Cite.Cite_IsNew FROM Log LEFT OUTER JOIN Cite ON Log.Log_ID = Cite.Log_ID WHERE (Log.L" & _
                "og_User = ?) AND (Log.Log_Start >= ?) AND (Log.Log_Start < ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' OLE DB binds ? placeholders by position, not by name, so these three parameters must
            ' stay in the placeholders' order: user, lower bound, upper bound.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_User", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_User", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Log_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Log_Start", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The name Param3 and the empty source column have no effect on a select; Fill sets
            ' this value directly.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTngReport.LogCiteTableDataTable, ByVal Log_User As String, ByVal Log_Start As Date) As Integer
            ' Assigned on every call, so the adapter always runs the prepared query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing user becomes DBNull. Because Log_User = NULL is never true in SQL, such a
            ' call returns no rows.
            If (Log_User Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Log_User,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Log_Start,Date)
            ' The upper bound is exclusive and exactly one day after the lower bound. Passing
            ' midnight covers that whole calendar day; passing 14:30 covers from 14:30 up to, but
            ' not including, 14:30 the next day. AddDays returns a new value, so Log_Start itself
            ' is unchanged.
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Log_Start,Date).AddDays(1)
            ' With the flag off, rows already in the table remain alongside whatever this fetch
            ' loads.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection if it is closed and closes it again afterwards. The count
            ' is of joined rows, not distinct log entries: two entries with two cites each return
            ' 4.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
