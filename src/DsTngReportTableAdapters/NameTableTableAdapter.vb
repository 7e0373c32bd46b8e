Namespace DsTngReportTableAdapters
    
    '''<summary>
    '''Fills NameTable, the name report: one tblMain person joined with the Address rows (NameBase.mdb).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class NameTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of the Adapter property, so constructing the component touches no
        ''' database objects.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Nothing until the Connection getter first runs or a caller assigns one; the query
        ''' command is bound to this value.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' One command at index 0, built lazily; Fill runs only that entry.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Set to true by the constructor, so by default each Fill replaces the table's contents
        ''' instead of adding to them.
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
                ' The first access, normally from Fill, runs InitAdapter; later calls reuse the
                ' same adapter.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Only the connection string is set here; the connection stays closed until the
                ' adapter uses it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Storing the field before the loop matters. If the commands do not exist yet,
                ' reading CommandCollection builds them through InitCommandCollection, which reads
                ' Me.Connection and so binds them to this new value.
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Nothing slots are skipped; here the loop updates the single command.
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
                ' Building the commands also creates the connection, since InitCommandCollection
                ' reads Me.Connection.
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
            ' "Table" is the name DbDataAdapter.Fill gives the first result set; this mapping
            ' sends those rows into NameTable with every column kept under its own name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "NameTable"
            tableMapping.ColumnMappings.Add("Main_ID", "Main_ID")
            tableMapping.ColumnMappings.Add("Main_LastName", "Main_LastName")
            tableMapping.ColumnMappings.Add("Main_FirstName", "Main_FirstName")
            tableMapping.ColumnMappings.Add("Main_DOB", "Main_DOB")
            ' Expr1 is a second copy of tblMain.Main_DOB under an alias, so both columns carry the
            ' same value on every row.
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            tableMapping.ColumnMappings.Add("Main_SSN", "Main_SSN")
            tableMapping.ColumnMappings.Add("Main_Gender", "Main_Gender")
            tableMapping.ColumnMappings.Add("Main_Hgt", "Main_Hgt")
            tableMapping.ColumnMappings.Add("Main_Wgt", "Main_Wgt")
            tableMapping.ColumnMappings.Add("Main_EyeColor", "Main_EyeColor")
            tableMapping.ColumnMappings.Add("Main_HairColor", "Main_HairColor")
            tableMapping.ColumnMappings.Add("Address_ID", "Address_ID")
            tableMapping.ColumnMappings.Add("Address_Address1", "Address_Address1")
            tableMapping.ColumnMappings.Add("Address_Address2", "Address_Address2")
            tableMapping.ColumnMappings.Add("Address_City", "Address_City")
            tableMapping.ColumnMappings.Add("Address_State", "Address_State")
            tableMapping.ColumnMappings.Add("Address_Zip", "Address_Zip")
            tableMapping.ColumnMappings.Add("Address_Type", "Address_Type")
            tableMapping.ColumnMappings.Add("Address_Stamp", "Address_Stamp")
            tableMapping.ColumnMappings.Add("Address_Country", "Address_Country")
            ' Expr2 is Address.Main_ID. It is null on the one row returned for a person without
            ' addresses, while Main_ID above comes from tblMain and is filled on every row.
            tableMapping.ColumnMappings.Add("Expr2", "Expr2")
            tableMapping.ColumnMappings.Add("Main_MiddleName", "Main_MiddleName")
            tableMapping.ColumnMappings.Add("Main_Race", "Main_Race")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' Reads the NameBaseConnString application setting, so this adapter targets a
            ' different connection setting from the log and use-of-force adapters in this
            ' namespace.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.NameBaseConnString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Because of the left outer join, a person with two addresses yields two rows that
            ' repeat the tblMain columns. A person with no address yields one row whose Address
            ' columns are null, and an ID not in tblMain yields no rows.
            Me._commandCollection(0).CommandText = "SELECT tblMain.Main_ID, tblMain.Main_LastName, tblMain.Main_FirstName, tblMain.Main_DOB, tblMain.Mai" & _
                "n_DOB AS Expr1, tblMain.Main_SSN, tblMain.Main_Gender, tblMain.Main_Hgt, tblMain.Main_Wgt, tblMain.M" & _
                "ain_EyeColor, tblMain.Main_HairColor, Address.Address_ID, Address.Address_Address1, Address.Address_" & _
                "Address2, Address.Address_City, Address.Address_State, Address.Address_Zip, Address.Address_Type, Ad" & _
                "dress.Address_Stamp, Address.Address_Country, Address.Main_ID AS Expr2, tblMain.Main_MiddleName, tbl" & _
                "Main.Main_Race FROM tblMain LEFT OUTER JOIN Address ON tblMain.Main_ID = Address.Main_ID WHERE (tblM" & _
                "ain.Main_ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Main_ID is bound as a text parameter of size 50, matching the String argument of
            ' Fill; OLE DB fills the single ? by position.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTngReport.NameTableDataTable, ByVal Main_ID As String) As Integer
            ' Reassigned on every call, so the adapter always runs the prepared query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing ID becomes DBNull. Main_ID = NULL is never true in SQL, so the call loads
            ' no rows.
            If (Main_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Main_ID,String)
            End If
            ' With the flag off, existing rows stay in the table alongside the fetched ones.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens and closes the connection itself if it starts closed. The returned count
            ' is of joined rows: one person with three addresses returns 3.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
