Namespace DsNameBaseTableAdapters
    
    '''<summary>
    '''Reads and writes tblMain (NameBase.mdb), the people in the name base. The LIKE patterns come with their % from the callers.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblMainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Lazily built by InitAdapter through the Adapter property. It holds the table mapping and
        ''' the insert, update and delete commands. Its SelectCommand is not fixed: each Fill method
        ''' swaps in one of the CommandCollection entries just before filling, so the adapter is
        ''' shared by every query in the class.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' One connection object shared by the adapter's three write commands and all four select
        ''' commands. It is created on first read of Connection from the NameBaseConnString setting,
        ''' or supplied through the Connection setter.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Four select commands, built together by InitCommandCollection and addressed by index. 0
        ''' reads every row, 1 filters last name with LIKE, 2 filters first name with LIKE, and 3
        ''' matches last, first and middle name exactly. Each Fill method hard-codes its index, so
        ''' reordering the array would change which query a method runs.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Read by every Fill method to decide whether the target table is emptied before rows are
        ''' loaded.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to True, so each Fill replaces the table's contents rather than adding to
            ' the rows already there.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Gives every caller the same adapter, creating it on first use. InitAdapter reads
        ''' Connection, so the connection is created in that same step if it does not exist yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so code in the same assembly can point this adapter at another connection.
        ''' Reading it creates the default connection on demand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter and CommandCollection are touched below. If
                ' either one is still unbuilt, its init routine reads Me.Connection and so binds
                ' its commands to the new value rather than to the settings connection.
                Me._connection = value
                ' Reading Adapter here may build it. In that case the reassignments below set the
                ' same value again, which does no harm.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walking CommandCollection also builds it if it is missing, so the select
                ' commands end up on the new connection even if no query has run yet.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' InitCommandCollection fills all four slots, so this guard only matters if an
                    ' entry is cleared elsewhere.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived adapter can reach the select commands. Like Adapter, it is built
        ''' on first access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When set to False, successive Fill calls append rows, for example to add first-name
        ''' matches to last-name matches in one table.
        ''' </summary>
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
            ' Only the adapter is created here. No SelectCommand is set, because each Fill method
            ' assigns its own before calling Adapter.Fill.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            ' Maps the adapter's default result name "Table" to the dataset table tblMain. It maps
            ' all 21 columns one to one under the same names, so a column added to the queries
            ' also needs an entry here to reach the typed table.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblMain"
            tableMapping.ColumnMappings.Add("Main_ID", "Main_ID")
            tableMapping.ColumnMappings.Add("Main_LastName", "Main_LastName")
            tableMapping.ColumnMappings.Add("Main_FirstName", "Main_FirstName")
            tableMapping.ColumnMappings.Add("Main_MiddleName", "Main_MiddleName")
            tableMapping.ColumnMappings.Add("Main_DOB", "Main_DOB")
            tableMapping.ColumnMappings.Add("Main_SSN", "Main_SSN")
            tableMapping.ColumnMappings.Add("Main_Gender", "Main_Gender")
            tableMapping.ColumnMappings.Add("Main_Race", "Main_Race")
            tableMapping.ColumnMappings.Add("Main_Hgt", "Main_Hgt")
            tableMapping.ColumnMappings.Add("Main_Wgt", "Main_Wgt")
            tableMapping.ColumnMappings.Add("Main_EyeColor", "Main_EyeColor")
            tableMapping.ColumnMappings.Add("Main_HairColor", "Main_HairColor")
            tableMapping.ColumnMappings.Add("Main_HairLength", "Main_HairLength")
            tableMapping.ColumnMappings.Add("Main_FacialHair", "Main_FacialHair")
            tableMapping.ColumnMappings.Add("Main_Teeth", "Main_Teeth")
            tableMapping.ColumnMappings.Add("Main_Build", "Main_Build")
            tableMapping.ColumnMappings.Add("Main_Skin", "Main_Skin")
            tableMapping.ColumnMappings.Add("Main_Complexion", "Main_Complexion")
            tableMapping.ColumnMappings.Add("Main_New", "Main_New")
            tableMapping.ColumnMappings.Add("Main_Deceased", "Main_Deceased")
            tableMapping.ColumnMappings.Add("Main_Surname", "Main_Surname")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete is keyed on Main_ID alone. Other columns are not compared, so a row is
            ' deleted whatever its other values are in the database at that time.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblMain` WHERE (`Main_ID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Bound to the Original row version, so a row whose Main_ID was edited before being
            ' deleted still targets the key that was loaded from the database.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Main_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' OLE DB binds the ? markers by position, not by name. The 21 parameters added below
            ' must stay in the same order as the column list: Main_ID first, Main_Surname last.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblMain` (`Main_ID`, `Main_LastName`, `Main_FirstName`, `Main_MiddleName`, `Main_DOB`, " & _
                "`Main_SSN`, `Main_Gender`, `Main_Race`, `Main_Hgt`, `Main_Wgt`, `Main_EyeColor`, `Main_HairColor`, `" & _
                "Main_HairLength`, `Main_FacialHair`, `Main_Teeth`, `Main_Build`, `Main_Skin`, `Main_Complexion`, `Ma" & _
                "in_New`, `Main_Deceased`, `Main_Surname`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
                " ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Main_ID is sent as text from the row itself. The insert relies on the caller to put
            ' a key in the new row and reads nothing back from the database.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_LastName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_LastName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_FirstName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_MiddleName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_MiddleName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Main_DOB is the only Date parameter, and Main_Deceased below is the only Boolean.
            ' Every other column, including Main_Hgt, Main_Wgt and Main_New, is sent as text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_DOB", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_SSN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Gender", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Gender", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Race", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Race", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Hgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Hgt", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Wgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Wgt", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_EyeColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_EyeColor", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_HairColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_HairColor", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_HairLength", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_HairLength", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_FacialHair", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_FacialHair", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Teeth", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Teeth", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Build", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Build", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Skin", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Skin", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Complexion", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Complexion", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_New", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_New", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Deceased", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Deceased", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Surname", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Surname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Writes all 21 columns, including the key itself, and finds the row by its original
            ' key. That makes 22 positional markers: 21 in SET and one in WHERE.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tblMain` SET `Main_ID` = ?, `Main_LastName` = ?, `Main_FirstName` = ?, `Main_MiddleName` = ?" & _
                ", `Main_DOB` = ?, `Main_SSN` = ?, `Main_Gender` = ?, `Main_Race` = ?, `Main_Hgt` = ?, `Main_Wgt` = ?" & _
                ", `Main_EyeColor` = ?, `Main_HairColor` = ?, `Main_HairLength` = ?, `Main_FacialHair` = ?, `Main_Tee" & _
                "th` = ?, `Main_Build` = ?, `Main_Skin` = ?, `Main_Complexion` = ?, `Main_New` = ?, `Main_Deceased` =" & _
                " ?, `Main_Surname` = ? WHERE (`Main_ID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The SET values come from the Current row version, which holds the edited values.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_LastName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_LastName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_FirstName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_MiddleName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_MiddleName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_DOB", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_DOB", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_SSN", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_SSN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Gender", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Gender", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Race", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Race", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Hgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Hgt", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Wgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Wgt", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_EyeColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_EyeColor", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_HairColor", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_HairColor", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_HairLength", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_HairLength", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_FacialHair", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_FacialHair", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Teeth", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Teeth", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Build", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Build", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Skin", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Skin", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Complexion", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Complexion", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_New", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_New", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Deceased", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Deceased", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_Surname", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_Surname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The 22nd and last marker, taken from the Original version. Example: a row loaded
            ' with Main_ID "A1" and edited to "B2" sends "B2" as the first value and "A1" here.
            ' The UPDATE then renames the stored row instead of searching for "B2". If this
            ' parameter were moved ahead of the others, every value would shift by one column.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Main_ID", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' The connection is only configured here, not opened. Adapter.Fill and Adapter.Update
            ' open a closed connection for the duration of the call and close it again.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            Me._connection.ConnectionString = Global.WELDEFEN.My.MySettings.Default.NameBaseConnString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Visual Basic array bounds are upper limits, so (3) gives four slots, 0 through 3.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0, used by Fill: every row and column, with no WHERE and no ORDER BY, so the
            ' row order is whatever the provider returns.
            Me._commandCollection(0).CommandText = "SELECT Main_ID, Main_LastName, Main_FirstName, Main_MiddleName, Main_DOB, Main_SSN, Main_Gender, Mai" & _
                "n_Race, Main_Hgt, Main_Wgt, Main_EyeColor, Main_HairColor, Main_HairLength, Main_FacialHair, Main_Te" & _
                "eth, Main_Build, Main_Skin, Main_Complexion, Main_New, Main_Deceased, Main_Surname FROM tblMain"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1, used by FillBySelection: the caller's pattern is matched against
            ' Main_LastName with LIKE.
            Me._commandCollection(1).CommandText = "SELECT Main_ID, Main_LastName, Main_FirstName, Main_MiddleName, Main_DOB, Main_SSN, Main_Gender, Mai" & _
                "n_Race, Main_Hgt, Main_Wgt, Main_EyeColor, Main_HairColor, Main_HairLength, Main_FacialHair, Main_Te" & _
                "eth, Main_Build, Main_Skin, Main_Complexion, Main_New, Main_Deceased, Main_Surname FROM tblMain WHER" & _
                "E (Main_LastName LIKE ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Declared as WChar with size 35 rather than the VarWChar of size 0 that the write
            ' commands use. The same declaration is repeated for each name parameter below.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_LastName", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_LastName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2, used by FillByFirstName: the same select list filtered with LIKE on
            ' Main_FirstName.
            Me._commandCollection(2).CommandText = "SELECT Main_ID, Main_LastName, Main_FirstName, Main_MiddleName, Main_DOB, Main_SSN, Main_Gender, Mai" & _
                "n_Race, Main_Hgt, Main_Wgt, Main_EyeColor, Main_HairColor, Main_HairLength, Main_FacialHair, Main_Te" & _
                "eth, Main_Build, Main_Skin, Main_Complexion, Main_New, Main_Deceased, Main_Surname FROM tblMain WHER" & _
                "E (Main_FirstName LIKE ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_FirstName", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(3).Connection = Me.Connection
            ' Index 3, used by FillBySusName. It uses equality rather than LIKE, so all three
            ' names must match exactly and wildcard characters get no special treatment.
            Me._commandCollection(3).CommandText = "SELECT Main_ID, Main_LastName, Main_FirstName, Main_MiddleName, Main_DOB, Main_SSN, Main_Gender, Mai" & _
                "n_Race, Main_Hgt, Main_Wgt, Main_EyeColor, Main_HairColor, Main_HairLength, Main_FacialHair, Main_Te" & _
                "eth, Main_Build, Main_Skin, Main_Complexion, Main_New, Main_Deceased, Main_Surname FROM tblMain WHER" & _
                "E (Main_LastName = ?) AND (Main_FirstName = ?) AND (Main_MiddleName = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' These three parameters follow the WHERE clause's order: last, first, middle.
            ' FillBySusName fills them by index 0, 1 and 2 in that same order.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_LastName", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_LastName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_FirstName", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Main_MiddleName", Global.System.Data.OleDb.OleDbType.WChar, 35, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Main_MiddleName", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsNameBase.tblMainDataTable) As Integer
            ' The adapter is shared, so its SelectCommand must be reset on each call. Otherwise it
            ' would still hold whichever filtered query ran last.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' Clear runs only after the command is chosen and before any database access. If
                ' Fill then throws, the table has already been emptied.
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySelection(ByVal dataTable As DsNameBase.tblMainDataTable, ByVal Main_LastName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Nothing is sent as DBNull.Value, the database null. Under SQL null comparison rules,
            ' LIKE against null matches no row, so the table ends up empty when ClearBeforeFill is
            ' True.
            If (Main_LastName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Main_LastName,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFirstName(ByVal dataTable As DsNameBase.tblMainDataTable, ByVal Main_FirstName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' A Nothing argument becomes DBNull.Value here as well, giving no matches rather than
            ' all rows.
            If (Main_FirstName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Main_FirstName,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySusName(ByVal dataTable As DsNameBase.tblMainDataTable, ByVal Main_LastName As String, ByVal Main_FirstName As String, ByVal Main_MiddleName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Each argument is checked on its own and turned into DBNull.Value when it is Nothing.
            ' Since null never compares equal, a Nothing middle name excludes every row, including
            ' rows whose stored middle name is null.
            If (Main_LastName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Main_LastName,String)
            End If
            If (Main_FirstName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Main_FirstName,String)
            End If
            If (Main_MiddleName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Main_MiddleName,String)
            End If
            ' Clearing waits until all three parameter values are set, so only the adapter call
            ' itself remains after the table is emptied.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsNameBase.tblMainDataTable) As Integer
            ' Because the update and delete commands match on Main_ID, a row whose original key no
            ' longer exists affects zero records. By default the adapter reports that as a
            ' DBConcurrencyException and stops at that row, after committing the rows already
            ' written.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
