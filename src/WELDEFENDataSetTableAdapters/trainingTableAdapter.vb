Namespace WELDEFENDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class trainingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Shared by every query method in this class. Each Fill variant first installs its own
        ''' entry from CommandCollection as SelectCommand and then loads, so the installed select
        ''' command is whichever one the last call used. The insert, update and delete commands
        ''' built in InitAdapter stay the same for the life of the instance.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read or assigned. Once it exists, the same
        ''' connection object is handed to the adapter's three update-side commands and to every
        ''' select command, so all of them talk to one database.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Read by every Fill variant right before it loads. True empties dataTable first; False
        ''' leaves its existing rows in place and loads the query's rows into them.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only turns ClearBeforeFill on. The adapter, the connection and the commands are all
        ''' built later, on first use, so creating an instance opens nothing and reads no settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The first access runs InitAdapter, which itself reads Connection for each
                ' command it builds. So the first read of Adapter can also create the connection
                ' as a side effect.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' Builds the connection only once; later reads return the same object, whether it
                ' was created here or assigned through the setter.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' The field is stored before Adapter or CommandCollection is read below. If either
                ' is being built for the first time during this set, its initializer fetches
                ' Connection and gets the new value straight away, so nothing is left on a default
                ' connection.
                Me._connection = value
                ' The three update-side commands are re-pointed one by one because InitAdapter
                ' handed them the old connection object when it ran. Each is checked for Nothing
                ' before it is touched.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks every select command, so the one currently installed as the adapter's
                ' SelectCommand is re-pointed too, because each Fill variant takes it from this
                ' array. Empty slots are skipped.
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
                ' Built on the first read. Every Fill variant reads a fixed index from this array,
                ' so the index each method uses must keep pointing at the select statement whose
                ' placeholders that method binds.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' The value stays on the instance until it is changed. Turning it off once affects every
        ''' later Fill variant on the same adapter, not only the next call.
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
        ''' Builds the adapter, its column mapping and the insert, delete and update commands in one
        ''' pass. It runs from the Adapter getter while _adapter is still Nothing, and _adapter is
        ''' set on its first line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' The adapter names the first result set of a select "Table". This mapping sends it to
            ' the dataset's training table, so rows from any of the select commands arrive in the
            ' same typed columns.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "training"
            ' Each database column maps to a dataset column of the same name. A column added to
            ' the training table needs an entry here, plus a column name, a placeholder and a
            ' parameter in both the INSERT and the UPDATE below, or its value will never reach the
            ' database.
            tableMapping.ColumnMappings.Add("TNG_ID", "TNG_ID")
            tableMapping.ColumnMappings.Add("TNG_Date", "TNG_Date")
            tableMapping.ColumnMappings.Add("TNG_Start", "TNG_Start")
            tableMapping.ColumnMappings.Add("TNG_Finish", "TNG_Finish")
            tableMapping.ColumnMappings.Add("TNG_TotalTime", "TNG_TotalTime")
            tableMapping.ColumnMappings.Add("TNG_Handler", "TNG_Handler")
            tableMapping.ColumnMappings.Add("TNG_K9", "TNG_K9")
            tableMapping.ColumnMappings.Add("TNG_Location", "TNG_Location")
            tableMapping.ColumnMappings.Add("TNG_City", "TNG_City")
            tableMapping.ColumnMappings.Add("TNG_District", "TNG_District")
            tableMapping.ColumnMappings.Add("TNG_Summary", "TNG_Summary")
            tableMapping.ColumnMappings.Add("TNG_HandlerComments", "TNG_HandlerComments")
            tableMapping.ColumnMappings.Add("TNG_Count", "TNG_Count")
            tableMapping.ColumnMappings.Add("TNG_TeamType", "TNG_TeamType")
            tableMapping.ColumnMappings.Add("TNG_StartMiles", "TNG_StartMiles")
            tableMapping.ColumnMappings.Add("TNG_EndMiles", "TNG_EndMiles")
            tableMapping.ColumnMappings.Add("TNG_TotalMiles", "TNG_TotalMiles")
            tableMapping.ColumnMappings.Add("TNG_GroundCond", "TNG_GroundCond")
            tableMapping.ColumnMappings.Add("TNG_Weather1", "TNG_Weather1")
            tableMapping.ColumnMappings.Add("TNG_Weather2", "TNG_Weather2")
            tableMapping.ColumnMappings.Add("TNG_Temp", "TNG_Temp")
            tableMapping.ColumnMappings.Add("TNG_WindDir", "TNG_WindDir")
            tableMapping.ColumnMappings.Add("TNG_DutyStat", "TNG_DutyStat")
            tableMapping.ColumnMappings.Add("TNG_HandlerTraining", "TNG_HandlerTraining")
            tableMapping.ColumnMappings.Add("TNG_Type", "TNG_Type")
            tableMapping.ColumnMappings.Add("TNG_TeamID", "TNG_TeamID")
            tableMapping.ColumnMappings.Add("TNG_CompTime", "TNG_CompTime")
            tableMapping.ColumnMappings.Add("TNG_NonComp", "TNG_NonComp")
            tableMapping.ColumnMappings.Add("TNG_ClassName", "TNG_ClassName")
            tableMapping.ColumnMappings.Add("TNG_Classinfo", "TNG_Classinfo")
            tableMapping.ColumnMappings.Add("TNG_ClassToResume", "TNG_ClassToResume")
            tableMapping.ColumnMappings.Add("TNG_AgyNumber", "TNG_AgyNumber")
            tableMapping.ColumnMappings.Add("TNG_ActPresent", "TNG_ActPresent")
            tableMapping.ColumnMappings.Add("TNG_IsNew", "TNG_IsNew")
            tableMapping.ColumnMappings.Add("TNG_Stamp", "TNG_Stamp")
            ' Added once per adapter. Column names not listed in the mapping are handled by the
            ' adapter's MissingMappingAction, which is left at its default here.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Rows are identified by TNG_ID alone. If more than one stored row shares a TNG_ID,
            ' deleting one row in the table removes all of them and counts each one as affected.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `training` WHERE (`TNG_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Reads the Original version. A row marked Deleted has no Current version to read. A
            ' row whose TNG_ID was edited before it was deleted still targets the ID it was loaded
            ' with.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TNG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The column order here sets the order of the 35 placeholders. OleDb fills ?
            ' placeholders by position, not by parameter name, so the Parameters.Add calls below
            ' must name the same columns in the same order.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `training` (`TNG_ID`, `TNG_Date`, `TNG_Start`, `TNG_Finish`, `TNG_To" & _
                "talTime`, `TNG_Handler`, `TNG_K9`, `TNG_Location`, `TNG_City`, `TNG_District`, `" & _
                "TNG_Summary`, `TNG_HandlerComments`, `TNG_Count`, `TNG_TeamType`, `TNG_StartMile" & _
                "s`, `TNG_EndMiles`, `TNG_TotalMiles`, `TNG_GroundCond`, `TNG_Weather1`, `TNG_Wea" & _
                "ther2`, `TNG_Temp`, `TNG_WindDir`, `TNG_DutyStat`, `TNG_HandlerTraining`, `TNG_T" & _
                "ype`, `TNG_TeamID`, `TNG_CompTime`, `TNG_NonComp`, `TNG_ClassName`, `TNG_Classin" & _
                "fo`, `TNG_ClassToResume`, `TNG_AgyNumber`, `TNG_ActPresent`, `TNG_IsNew`, `TNG_S" & _
                "tamp`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' TNG_ID is sent from the row like any other column, and nothing in this command
            ' generates it. The row therefore has to carry its ID before Update is called. Every
            ' parameter here reads its column's Current value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' TNG_Date, TNG_Start, TNG_Finish and TNG_Stamp use the Date type. Start and finish
            ' are sent as the row holds them, and nothing here works out TNG_TotalTime from them.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Start", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Finish", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Finish", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' TNG_TotalTime, TNG_CompTime and TNG_NonComp use Decimal, whereas the count, mileage,
            ' temperature and duty-status columns further down use Integer.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TotalTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TotalTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Location", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Location", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_City", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_City", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_District", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_District", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' TNG_Summary, TNG_HandlerComments and TNG_Classinfo use the long text type. With a
            ' size of 0 the provider sizes each parameter from the value it is given.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Summary", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Summary", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_HandlerComments", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_HandlerComments", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' TNG_TotalMiles is stored exactly as the row holds it. Nothing in this command
            ' computes it from TNG_StartMiles and TNG_EndMiles.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Count", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TeamType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TeamType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_StartMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_StartMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_EndMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_EndMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TotalMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TotalMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_GroundCond", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_GroundCond", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Weather1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Weather1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Weather2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Weather2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Temp", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Temp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_WindDir", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_WindDir", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_DutyStat", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_DutyStat", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' TNG_HandlerTraining, TNG_ClassToResume, TNG_ActPresent and TNG_IsNew use the Boolean
            ' type. A DBNull in the row is sent as NULL rather than as False.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_HandlerTraining", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_HandlerTraining", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TeamID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TeamID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_CompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_CompTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_NonComp", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_NonComp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ClassName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ClassName", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Classinfo", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Classinfo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ClassToResume", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ClassToResume", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_AgyNumber", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_AgyNumber", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ActPresent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ActPresent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' TNG_Stamp is the 35th parameter and matches the last placeholder. Adding or
            ' reordering a column must keep the parameter count equal to the placeholder count,
            ' because a mismatch shifts every later value into the wrong column or fails the
            ' command.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Writes all 35 columns from the row. A 36th placeholder in the WHERE clause picks the
            ' stored row by its original TNG_ID. No other column is compared, so the stored row is
            ' overwritten with the row's current values whatever those columns hold in the
            ' database at that moment.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `training` SET `TNG_ID` = ?, `TNG_Date` = ?, `TNG_Start` = ?, `TNG_Finish" & _
                "` = ?, `TNG_TotalTime` = ?, `TNG_Handler` = ?, `TNG_K9` = ?, `TNG_Location` = ?," & _
                " `TNG_City` = ?, `TNG_District` = ?, `TNG_Summary` = ?, `TNG_HandlerComments` = " & _
                "?, `TNG_Count` = ?, `TNG_TeamType` = ?, `TNG_StartMiles` = ?, `TNG_EndMiles` = ?" & _
                ", `TNG_TotalMiles` = ?, `TNG_GroundCond` = ?, `TNG_Weather1` = ?, `TNG_Weather2`" & _
                " = ?, `TNG_Temp` = ?, `TNG_WindDir` = ?, `TNG_DutyStat` = ?, `TNG_HandlerTrainin" & _
                "g` = ?, `TNG_Type` = ?, `TNG_TeamID` = ?, `TNG_CompTime` = ?, `TNG_NonComp` = ?," & _
                " `TNG_ClassName` = ?, `TNG_Classinfo` = ?, `TNG_ClassToResume` = ?, `TNG_AgyNumb" & _
                "er` = ?, `TNG_ActPresent` = ?, `TNG_IsNew` = ?, `TNG_Stamp` = ? WHERE (`TNG_ID` " & _
                "= ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' TNG_ID is in the SET list, so a changed key is written too. For example, a row
            ' loaded as "T1" and edited to "T2" sends SET TNG_ID = 'T2', ... WHERE TNG_ID = 'T1'.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Date", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Start", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Start", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Finish", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Finish", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TotalTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TotalTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Handler", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Handler", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_K9", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_K9", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Location", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Location", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_City", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_City", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_District", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_District", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Summary", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Summary", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_HandlerComments", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_HandlerComments", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Count", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Count", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TeamType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TeamType", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_StartMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_StartMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_EndMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_EndMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TotalMiles", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TotalMiles", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_GroundCond", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_GroundCond", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Weather1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Weather1", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Weather2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Weather2", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Temp", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Temp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_WindDir", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_WindDir", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_DutyStat", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_DutyStat", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_HandlerTraining", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_HandlerTraining", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Type", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Type", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_TeamID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_TeamID", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_CompTime", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_CompTime", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_NonComp", Global.System.Data.OleDb.OleDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_NonComp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ClassName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ClassName", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Classinfo", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Classinfo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ClassToResume", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ClassToResume", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_AgyNumber", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_AgyNumber", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_ActPresent", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ActPresent", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_IsNew", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_IsNew", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TNG_Stamp", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing))
            ' The only Original-version parameter in this command. It is added last because it
            ' fills the single placeholder in the WHERE clause, which comes after the 35 in SET.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TNG_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TNG_ID", Global.System.Data.DataRowVersion.Original, False, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' Every instance that is not handed a Connection reads this same settings value, so
            ' changing the setting moves all of them to another database together.
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.WELDEFENConnectionString
        End Sub
        
        ''' <summary>
        ''' Loads through command 0, which binds no parameters. With the default ClearBeforeFill the
        ''' call replaces the table's contents. With it off, the result is loaded into the rows
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.trainingDataTable) As Integer
            ' Installing the command on the shared adapter on each call is what lets every variant
            ' reuse one adapter. The command stays installed after the call returns, until the
            ' next Fill replaces it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing happens before the query runs. If Fill then throws, for example because the
            ' database cannot be opened, the table is left empty rather than holding its old rows.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The count is the number of rows added or refreshed in dataTable, so 0 means the
            ' query matched nothing and is not an error; provider errors surface as exceptions.
            ' The adapter opens a closed connection for the load and closes it again afterwards.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads through command 1 with a single Date argument bound to its only placeholder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Date As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Date is a value type, so unlike the String arguments elsewhere it has no Nothing
            ' check. An argument left unset arrives as the type's default value and is sent as it
            ' is.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Date, Date)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Binds the date to placeholder 1 and the handler to placeholder 2 of command 2. Both
        ''' positions must match the order in which that SQL uses its placeholders.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByDateHandler(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Date As Date, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Date, Date)
            ' A Nothing handler is sent as DBNull.Value rather than leaving the parameter without
            ' a value. What that matches depends on command 2's SQL; an equality test against NULL
            ' matches no rows in SQL.
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TNG_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 3 takes no parameters, so this differs from Fill only in which select statement
        ''' runs; which rows come back depends entirely on that statement.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByDeletable(ByVal dataTable As WELDEFENDataSet.trainingDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' One string bound to placeholder 1 of command 4. The argument is named after the
        ''' TNG_Handler column, but the value reaches the SQL by position, not by that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandler(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Handler first, then the two Decimals as placeholders 2 and 3 of command 5. For example,
        ''' FillByHandlerMonthYear(t, "H1", 4D, 9D) sends "H1", 4, 9 in that order, so swapping the
        ''' two numbers changes the query.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandlerMonthYear(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Handler As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Handler, String)
            End If
            ' Only the string argument needs a Nothing check. The Decimal arguments can never be
            ' Nothing and are bound exactly as passed, including 0.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Same shape as FillByHandlerMonthYear without its last number: the handler goes to
        ''' placeholder 1 and one Decimal to placeholder 2 of command 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByHandlerYear(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Handler As String, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Handler, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Binds TNG_K9 to the only placeholder of command 7. It follows the same Nothing-to-DBNull
        ''' rule as FillByHandler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByK9(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_K9 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (TNG_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_K9, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 8 binds K9 and then two Decimals, the same order as FillByHandlerMonthYear. A
        ''' caller switching between the two families keeps the trailing numbers in the same
        ''' positions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByK9MonthYear(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_K9 As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (TNG_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_K9, String)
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
        ''' Command 9 takes the K9 string at placeholder 1 and one Decimal at placeholder 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByK9Year(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_K9 As String, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (TNG_K9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_K9, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 10 has no string argument: Param1 and Param2 go to placeholders 1 and 2. Here
        ''' the numbering starts at Param1, whereas methods with a leading string start at Param2,
        ''' so the same position carries different argument names across overloads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByMonthYear(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal Param1 As Decimal, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Uses index 12 because index 11 is the command FillByTngID uses. The type goes to
        ''' placeholder 1 and the handler to placeholder 2, each sent as DBNull.Value when it is
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByType(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Type As String, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type, String)
            End If
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TNG_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 13 binds only TNG_Type and has no handler argument, unlike FillByType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeAll(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Type As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' The argument order is type, two Decimals, then handler, unlike the handler-first
        ''' methods. For example, FillByTypeMonthYear(t, "X", 4D, 9D, "H1") binds "X", 4, 9, "H1" to
        ''' placeholders 1 to 4 of command 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeMonthYear(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Type As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, Decimal)
            ' The explicit index 3, not where this block sits among the statements, decides that
            ' the handler fills the fourth placeholder.
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(TNG_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Like FillByTypeMonthYear without the trailing handler: command 15 takes the type and the
        ''' two Decimals only, so no argument after the type can become DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeMonthYearAll(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Type As String, ByVal Param2 As Decimal, ByVal Param3 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type, String)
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
        ''' Command 16 binds the type, one Decimal, then the handler at index 2. Compared with
        ''' FillByTypeMonthYear, the handler moves from position 4 to position 3 because one Decimal
        ''' is dropped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeYear(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Type As String, ByVal Param2 As Decimal, ByVal TNG_Handler As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (TNG_Handler Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(TNG_Handler, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 17 takes the type at placeholder 1 and one Decimal at placeholder 2, with no
        ''' handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByTypeYearAll(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_Type As String, ByVal Param2 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If (TNG_Type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_Type, String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Command 18 binds a single Decimal and no string, so no argument here can be turned into
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)>  _
        Public Overloads Overridable Function FillByYear(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal Param1 As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1, Decimal)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Pushes the pending changes in dataTable back through the three commands built in
        ''' InitAdapter: Added rows through the INSERT, Modified rows through the UPDATE and Deleted
        ''' rows through the DELETE. Unchanged rows are skipped. Each row's changes are accepted
        ''' once it is saved, so a second call with no new edits sends nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WELDEFENDataSet.trainingDataTable) As Integer
            ' Returns the number of rows affected. If a row's command affects no rows, such as an
            ' UPDATE whose original TNG_ID is no longer stored, the adapter raises
            ' DBConcurrencyException. The currently installed select command plays no part here.
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
    
End Namespace
