' A maintenance form for lookup lists. It fills lookup tables from two databases: most go into
' WELDEFENDataSet and one goes into K9ExpenseDataSet. It shows them in grids on tabs and opens on
' the tab that matches the value in Gpass. Load must run in order: it wires GUID key generation,
' suspends user-added rows, fills each table, and only then calls InitializeListDataGridView. On
' exit, SaveLists ends grid edits and writes each table back. btnExit_Click then closes the form
' only if neither dataset still reports changes, so a failed save keeps the form open with the
' user's edits.
Partial Public Class listMaint
    Inherits System.Windows.Forms.Form

    Private Sub listMaint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Catch clause below reuses this local instead of declaring its own exception
        ' variable.
        Dim ex As Exception

        Try
            Cursor.Current = Cursors.WaitCursor
            ' Mono's grid never raises DefaultValuesNeeded (listMaint.GridSetupAndNewRows.vb), so the lists
            ' keyed by a GUID get it when their new row is made.
            AddHandler Me.WELDEFENDataSet.aidtypes.TableNewRow, AddressOf newListRow
            ' Only aidtypes, groundcond and weather get generated keys. The other tables have to
            ' get their key values some other way when a row is added.
            AddHandler Me.WELDEFENDataSet.groundcond.TableNewRow, AddressOf newListRow
            AddHandler Me.WELDEFENDataSet.weather.TableNewRow, AddressOf newListRow
            ' Until InitializeListDataGridView: under Mono a grid that allows user-added rows adds one
            ' itself while its list fills.
            For Each grid As DataGridView In listGrids()
                grid.AllowUserToAddRows = False
                ' This runs for every grid in listGrids. The certtypes table is filled and saved
                ' but has no grid in that list, so none of the grid handling here or in SaveLists
                ' applies to it.
                keepGridNewRow(grid)
            Next

            ' Each adapter's connection string is read from the settings at run time, so it must
            ' be set before Fill. All WELDEFENDataSet tables share K9ConnString.
            Me.WeatherTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.WeatherTableAdapter.Fill(Me.WELDEFENDataSet.weather)

            Me.UsagetypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.UsagetypesTableAdapter.Fill(Me.WELDEFENDataSet.usagetypes)

            Me.UsagefindtypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.UsagefindtypesTableAdapter.Fill(Me.WELDEFENDataSet.usagefindtypes)

            Me.UnittableTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.UnittableTableAdapter.Fill(Me.WELDEFENDataSet.Unittable)

            Me.TreatmenttypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.TreatmenttypesTableAdapter.Fill(Me.WELDEFENDataSet.treatmenttypes)

            Me.TrainingtypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.TrainingtypesTableAdapter.Fill(Me.WELDEFENDataSet.trainingtypes)

            Me.TeamtypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.TeamtypesTableAdapter.Fill(Me.WELDEFENDataSet.teamtypes)

            Me.SessiontypeTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.SessiontypeTableAdapter.Fill(Me.WELDEFENDataSet.sessiontype)

            Me.HidelocTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.HidelocTableAdapter.Fill(Me.WELDEFENDataSet.hideloc)

            Me.GroundcondTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.GroundcondTableAdapter.Fill(Me.WELDEFENDataSet.groundcond)

            Me.DistrictsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.DistrictsTableAdapter.Fill(Me.WELDEFENDataSet.districts)

            ' certtypes is filled and updated like the others, but it is not passed to
            ' InitializeListDataGridView and is not in listGrids.
            Me.CerttypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.CerttypesTableAdapter.Fill(Me.WELDEFENDataSet.certtypes)

            Me.AidtypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.AidtypesTableAdapter.Fill(Me.WELDEFENDataSet.aidtypes)

            Me.AggressactsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.AggressactsTableAdapter.Fill(Me.WELDEFENDataSet.aggressacts)

            Me.ActivitycodesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.ActivitycodesTableAdapter.Fill(Me.WELDEFENDataSet.activitycodes)

            ' This adapter uses its own connection string and fills the separate K9ExpenseDataSet.
            ' Its unsaved changes are checked on their own in btnExit_Click.
            Me.TblTypesTableAdapter.Connection.ConnectionString = My.Settings.K9ExpenseConnString
            Me.TblTypesTableAdapter.Fill(Me.K9ExpenseDataSet.tblTypes)

            ' These calls come after every Fill. Per the comment above, grids must not allow added
            ' rows until this point.
            InitializeListDataGridView(Me.WeatherDataGridView)
            InitializeListDataGridView(Me.UsagetypesDataGridView)
            InitializeListDataGridView(Me.UsagefindtypesDataGridView)
            InitializeListDataGridView(Me.UnittableDataGridView)
            InitializeListDataGridView(Me.TreatmenttypesDataGridView)
            InitializeListDataGridView(Me.TrainingtypesDataGridView)
            InitializeListDataGridView(Me.TeamtypesDataGridView)
            InitializeListDataGridView(Me.SessiontypeDataGridView)
            InitializeListDataGridView(Me.HidelocDataGridView)
            InitializeListDataGridView(Me.GroundcondDataGridView)
            InitializeListDataGridView(Me.DistrictsDataGridView)
            InitializeListDataGridView(Me.AidtypesDataGridView)
            InitializeListDataGridView(Me.AggressactsDataGridView)
            InitializeListDataGridView(Me.ActivitycodesDataGridView)
            InitializeListDataGridView(Me.TblTypesDataGridView)


            ' Several keys share a tab. For example, "UseWeather1", "UseWeather2", "TNG_Weather1"
            ' and "TNG_Weather2" all open TabPage15. A Gpass value with no matching case leaves
            ' the tab control on whatever tab it already shows.
            Select Case Gpass
                Case "UseType"
                    Me.TabControl1.SelectedTab = Me.TabPage14
                Case "UseDistrict"
                    Me.TabControl1.SelectedTab = Me.TabPage5
                Case "UseGroundCond"
                    Me.TabControl1.SelectedTab = Me.TabPage6
                Case "UseWeather1"
                    Me.TabControl1.SelectedTab = Me.TabPage15
                Case "UseWeather2"
                    Me.TabControl1.SelectedTab = Me.TabPage15
                Case "TNG_Type"
                    Me.TabControl1.SelectedTab = Me.TabPage8
                Case "TNG_District"
                    Me.TabControl1.SelectedTab = Me.TabPage5
                Case "TNG_TeamType"
                    Me.TabControl1.SelectedTab = Me.TabPage9
                Case "TNG_GroundCond"
                    Me.TabControl1.SelectedTab = Me.TabPage6
                Case "TNG_Weather1"
                    Me.TabControl1.SelectedTab = Me.TabPage15
                Case "TNG_Weather2"
                    Me.TabControl1.SelectedTab = Me.TabPage15
                Case "TngAct_Type"
                    Me.TabControl1.SelectedTab = Me.TabPage10
                Case "TngAct_Unit"
                    Me.TabControl1.SelectedTab = Me.TabPage12
                Case "TngAct_EngProperly"
                    Me.TabControl1.SelectedTab = Me.TabPage2
                Case "TngAct_HideLoc"
                    Me.TabControl1.SelectedTab = Me.TabPage7
                Case "UseAct_Type"
                    Me.TabControl1.SelectedTab = Me.TabPage1
                Case "UseAct_FindType"
                    Me.TabControl1.SelectedTab = Me.TabPage13
                Case "UseAct_LocType"
                    Me.TabControl1.SelectedTab = Me.TabPage7
                Case "Handler_District"
                    Me.TabControl1.SelectedTab = Me.TabPage5
                Case "TngAids_TypeTextBox"
                    Me.TabControl1.SelectedTab = Me.TabPage3
                Case "K9Info_TypeTrainingTextBox"
                    ' VB names are case-insensitive, so tabpage9 is the same control as TabPage9,
                    ' the tab also chosen for "TNG_TeamType".
                    Me.TabControl1.SelectedTab = Me.tabpage9

                ' Both of these keys open the TabPage4 list.
                Case "TYPE_IDComboBox", "LOG_SubTypeTextBox"
                    Me.TabControl1.SelectedTab = Me.TabPage4

            End Select

        Catch ex
            ' An exception from any Fill skips the remaining fills, the grid setup and the tab
            ' selection. The form still opens, with only the tables filled before the failure.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Builds a new array on every call, so Load and SaveLists walk the same grids in the same
    ''' order. Adding a list grid to the form means adding it here too, or it misses the new-row and
    ''' end-edit handling.
    ''' </summary>
    Private Function listGrids() As DataGridView()
        Return New DataGridView() {WeatherDataGridView, UsagetypesDataGridView, UsagefindtypesDataGridView, UnittableDataGridView, TreatmenttypesDataGridView, TrainingtypesDataGridView, TeamtypesDataGridView, SessiontypeDataGridView, HidelocDataGridView, GroundcondDataGridView, DistrictsDataGridView, AidtypesDataGridView, AggressactsDataGridView, ActivitycodesDataGridView, TblTypesDataGridView}
    End Function

    ''' <summary>
    ''' Runs for every new row of the tables wired in Load. It writes a new GUID string into the
    ''' first primary-key column. Each such table must have a primary key whose first column accepts
    ''' a string, otherwise indexing PrimaryKey(0) or the assignment fails.
    ''' </summary>
    Private Sub newListRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
        e.Row(e.Row.Table.PrimaryKey(0)) = System.Guid.NewGuid().ToString()
    End Sub

    ''' <summary>
    ''' The tables are saved one after another with no shared transaction. If one Update throws, the
    ''' tables after it are not sent, and the tables before it stay saved. After the message, the
    ''' unsent tables still hold changes, which btnExit_Click relies on.
    ''' </summary>
    Private Sub SaveLists()
        Try
            ' Validate commits the value in the grid cell that still has focus, but under Mono it
            ' does not end a grid's cell edit: endGridRows ends each grid's edit and drops the rows
            ' started in it and left empty.
            Me.Validate()
            For Each grid As DataGridView In listGrids()
                endGridRows(grid)
            Next

            ' EndEdit pushes the binding source's pending row into the DataTable. Without it, an
            ' added or edited current row would not be in the table when Update reads its row
            ' states.
            Me.WeatherBindingSource.EndEdit()
            Me.WeatherTableAdapter.Update(Me.WELDEFENDataSet.weather)

            Me.UsagetypesBindingSource.EndEdit()
            Me.UsagetypesTableAdapter.Update(Me.WELDEFENDataSet.usagetypes)

            Me.UsagefindtypesBindingSource.EndEdit()
            Me.UsagefindtypesTableAdapter.Update(Me.WELDEFENDataSet.usagefindtypes)

            Me.UnittableBindingSource.EndEdit()
            Me.UnittableTableAdapter.Update(Me.WELDEFENDataSet.Unittable)

            Me.TreatmenttypesBindingSource.EndEdit()
            Me.TreatmenttypesTableAdapter.Update(Me.WELDEFENDataSet.treatmenttypes)

            Me.TrainingtypesBindingSource.EndEdit()
            Me.TrainingtypesTableAdapter.Update(Me.WELDEFENDataSet.trainingtypes)

            Me.TeamtypesBindingSource.EndEdit()
            Me.TeamtypesTableAdapter.Update(Me.WELDEFENDataSet.teamtypes)

            Me.SessiontypeBindingSource.EndEdit()
            Me.SessiontypeTableAdapter.Update(Me.WELDEFENDataSet.sessiontype)

            Me.HidelocBindingSource.EndEdit()
            Me.HidelocTableAdapter.Update(Me.WELDEFENDataSet.hideloc)

            Me.GroundcondBindingSource.EndEdit()
            Me.GroundcondTableAdapter.Update(Me.WELDEFENDataSet.groundcond)

            Me.DistrictsBindingSource.EndEdit()
            Me.DistrictsTableAdapter.Update(Me.WELDEFENDataSet.districts)

            Me.CerttypesBindingSource.EndEdit()
            Me.CerttypesTableAdapter.Update(Me.WELDEFENDataSet.certtypes)

            Me.AidtypesBindingSource.EndEdit()
            Me.AidtypesTableAdapter.Update(Me.WELDEFENDataSet.aidtypes)

            Me.AggressactsBindingSource.EndEdit()
            Me.AggressactsTableAdapter.Update(Me.WELDEFENDataSet.aggressacts)

            Me.ActivitycodesBindingSource.EndEdit()
            Me.ActivitycodesTableAdapter.Update(Me.WELDEFENDataSet.activitycodes)

            Me.TblTypesBindingSource.EndEdit()
            ' This write goes to the expense database through its own adapter. An error in any
            ' earlier table stops it from running.
            Me.TblTypesTableAdapter.Update(Me.K9ExpenseDataSet.tblTypes)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' SaveLists catches and reports its own errors and returns normally, so Close runs only when no
    ''' list is left with unsaved changes. This Catch only sees errors raised by Close itself.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            SaveLists()
            ' Suppose the districts Update fails. SaveLists shows the error and returns, districts
            ' and every later table still have changes, HasChanges is True, and the form stays
            ' open so the user can correct and retry.
            If Not (Me.WELDEFENDataSet.HasChanges() OrElse Me.K9ExpenseDataSet.HasChanges()) Then Me.Close()


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
End Class
