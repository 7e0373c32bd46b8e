Namespace DsTngReportTableAdapters
    
    '''<summary>
    '''Fills UOFreport, the use-of-force report: one UOF record joined with its UOFofficers (WELDEFEN.mdb).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class UOFreportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of the Adapter property, so a new instance does no database work
        ''' before Fill.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Nothing until the Connection getter first runs or a caller assigns one; the query
        ''' command always uses this connection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the single query at index 0, created on first read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Set to true by the constructor, so each Fill normally starts from an empty UOFreport
        ''' table.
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
                ' The first access, normally from Fill, runs InitAdapter; later reads reuse the
                ' same adapter and its mapping.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Creating the connection only sets its string; it is opened later by the adapter
                ' during Fill.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before the loop. If the commands have not been built,
                ' reading CommandCollection runs InitCommandCollection, which reads Me.Connection
                ' and so binds the new command to this value.
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Nothing slots are skipped; with one command built, the loop makes one
                    ' assignment.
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
                ' Building the commands also creates the connection, because InitCommandCollection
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
            ' DbDataAdapter.Fill calls its first result set "Table"; this mapping sends those rows
            ' into UOFreport. Every column maps to the same name, so a column renamed in the query
            ' must be renamed here too.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "UOFreport"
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
            ' USE_ID is read from the UOF row itself, not from the joined officers table.
            tableMapping.ColumnMappings.Add("USE_ID", "USE_ID")
            tableMapping.ColumnMappings.Add("UOFoff_ID", "UOFoff_ID")
            tableMapping.ColumnMappings.Add("UOFoff_Name", "UOFoff_Name")
            ' Expr1 is UOFofficers.UOF_ID under an alias, because UOF_ID is already taken by the
            ' UOF column. It is null on the one row returned for a record with no officers.
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' Reads the WELDEFENConnectionString application setting, a different setting from the
            ' one the log and name adapters use.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' The left outer join yields one row per officer. A record with three officers returns
            ' three rows that repeat every UOF column, differing only in the UOFofficers columns.
            ' A record with no officers returns one row with null officer columns, and an ID not
            ' in UOF returns none.
            Me._commandCollection(0).CommandText = "SELECT UOF.UOF_ID, UOF.UOF_Type, UOF.UOF_RptDate, UOF.UOF_OccDate, UOF.UOF_OccTime, UOF.UOF_Loc, UOF" & _
                ".UOF_CaseID, UOF.UOF_ImmSup, UOF.UOF_Subject, UOF.UOF_SubjDOB, UOF.UOF_SubjAge, UOF.UOF_SubjSoc, UOF" & _
                ".UOF_SubjAddress, UOF.UOF_SubjCity, UOF.UOF_SubjState, UOF.UOF_SubjZip, UOF.UOF_SubjPhone, UOF.UOF_S" & _
                "ubjGender, UOF.UOF_VisInjury, UOF.UOF_Examined, UOF.UOF_ReqTreatment, UOF.UOF_TreatmentExpl, UOF.UOF" & _
                "_Physician, UOF.UOF_ExamLoc, UOF.UOF_ExamTime, UOF.UOF_SubjActions, UOF.UOF_ApprOffLeash, UOF.UOF_Co" & _
                "ntOnLeash, UOF.UOF_VerbalGiven, UOF.UOF_ReasonNoVerbal, UOF.UOF_NumOfBites, UOF.UOF_K9Obeyed, UOF.UO" & _
                "F_K9Assaulted, UOF.UOF_K9Injured, UOF.UOF_K9Injuries, UOF.UOF_K9TreatCost, UOF.UOF_Narrative, UOF.UO" & _
                "F_K9, UOF.UOF_Handler, UOF.UOF_Badge, UOF.UOF_ReviewBy, UOF.UOF_RevDate, UOF.UOF_Vet, UOF.UOF_WaiveT" & _
                "reatment, UOF.USE_ID, UOFofficers.UOFoff_ID, UOFofficers.UOFoff_Name, UOFofficers.UOF_ID AS Expr1 FR" & _
                "OM UOF LEFT OUTER JOIN UOFofficers ON UOF.UOF_ID = UOFofficers.UOF_ID WHERE (UOF.UOF_ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' UOF_ID is bound as a text parameter of size 50, matching the String argument of
            ' Fill; OLE DB fills the single ? by position.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UOF_ID", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UOF_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTngReport.UOFreportDataTable, ByVal UOF_ID As String) As Integer
            ' Reassigned on each call, so the adapter always runs this query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing ID becomes DBNull. Because UOF_ID = NULL is never true in SQL, the call
            ' loads no rows.
            If (UOF_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(UOF_ID,String)
            End If
            ' With the flag off, rows from earlier fills stay in the table alongside the new ones.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection if it is closed and closes it afterwards. The count is
            ' joined rows, so one record with two officers returns 2.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
