''' <summary>
''' Used by the record forms as they add a row, show it and save it, and by their pick lists and checks on Leave.
''' </summary>
Module FormBinding

    Private ReadOnly shownValues As New System.Runtime.CompilerServices.ConditionalWeakTable(Of Binding, Object())

    ''' <summary>
    ''' Writes into its current row each bound box of the binding source that the user (or code,
    ''' LookUp and Names) changed since its binding last showed the row, as Windows' EndEdit does;
    ''' Mono's takes none over. Needs keepBoxValues.
    ''' </summary>
    Friend Sub writeBoundValues(ByVal bs As BindingSource)
        writeChangedBoxes(bs.CurrencyManager, False)
    End Sub

    ''' <summary>
    ''' Writes each box into the current row that holds other than what its binding last showed
    ''' there or wrote from it, as Windows' Binding does: a box left showing what its row held
    ''' before code changed the row is not written back, nor one still showing the row left (Mono
    ''' moves the boxes only after CurrentChanged) or no row yet. The row is put in edit first, so
    ''' that a write shows the row to no box not yet written. A text box emptied is written (no
    ''' value, DBNull, to a date or number column: emptyAsNull), as Windows' Validate writes the box
    ''' in focus before a save or a move; Mono's writes nothing of it. Other empty boxes (a check box
    ''' without a caption, a drop-down not showing its value) are left alone.
    ''' </summary>
    Private Sub writeChangedBoxes(ByVal manager As BindingManagerBase, ByVal passOverFocused As Boolean)
        If manager.Count = 0 Then Return
        For Each b As Binding In manager.Bindings
            Dim shown As Object() = Nothing
            If b.Control.Text = "" AndAlso Not TypeOf b.Control Is TextBoxBase OrElse passOverFocused AndAlso b.Control.ContainsFocus Then Continue For
            If Not shownValues.TryGetValue(b, shown) OrElse shown(0) IsNot manager.Current OrElse Equals(shown(1), boxValue(b)) Then Continue For
            CType(manager.Current, System.ComponentModel.IEditableObject).BeginEdit()
            b.WriteValue()
        Next
    End Sub

    Private Sub setShown(ByVal b As Binding, ByVal value As Object)
        shownValues.Remove(b)
        shownValues.Add(b, {b.BindingManagerBase.Current, value})
    End Sub

    Private Function boxValue(ByVal b As Binding) As Object
        Return System.ComponentModel.TypeDescriptor.GetProperties(b.Control)(b.PropertyName).GetValue(b.Control)
    End Function

    ''' <summary>
    ''' Notes what the bindings of the binding sources show in their boxes, for writeBoundValues.
    ''' When code writes into a box other than the one the user is in, the changed boxes but that
    ''' one go into the row at once, so that they are kept when the position moves (a click on
    ''' another grid row): Windows takes them over then, Mono does not. Mono writes the box the user
    ''' is in as it is left, without formatting it again: its Parse notes what the box then shows.
    ''' Mono's check box tells of a change only by CheckedChanged, its
    ''' drop-down list by SelectedIndexChanged, and its combo box set to the item it had selected
    ''' not at all. A binding source left without rows empties its boxes, as Windows' Binding does;
    ''' Mono's leaves them showing the row gone. An empty box gives no value (DBNull) to a column other
    ''' than text, as Windows' formatting Binding does: Mono's fails to parse it, and as Mono's
    ''' Close validates every bound box of the form (Windows' the one in focus), one such box kept the
    ''' form open. Mono's Binding keeps no formatting setting; the forms' bindings all format.
    ''' </summary>
    Friend Sub keepBoxValues(ByVal ParamArray sources As BindingSource())
        For Each bs As BindingSource In sources
            AddHandler bs.ListChanged, AddressOf emptyBoxesOfNone
            For Each b As Binding In bs.CurrencyManager.Bindings
                Dim bound As Binding = b
                shownValues.Add(b, {bs.Current, boxValue(b)})
                AddHandler b.Format, Sub(sender As Object, e As ConvertEventArgs) setShown(bound, formatted(e))
                AddHandler b.Parse, Sub(sender As Object, e As ConvertEventArgs) setShown(bound, boxValue(bound))
                AddHandler b.Parse, AddressOf emptyAsNull
                For Each changed As String In {b.PropertyName & "Changed", "CheckedChanged", "SelectedIndexChanged"}
                    Dim boxChanged As System.ComponentModel.EventDescriptor = System.ComponentModel.TypeDescriptor.GetEvents(b.Control)(changed)
                    If boxChanged IsNot Nothing Then boxChanged.AddEventHandler(b.Control, New EventHandler(Sub() If Not bound.Control.ContainsFocus Then writeChangedBoxes(bound.BindingManagerBase, True)))
                Next
            Next
            If bs.CurrencyManager.Bindings.Count > 0 Then leaveRowFirst(bs, bs.CurrencyManager.Bindings(0).Control.FindForm())
        Next
    End Sub

    Private Sub emptyAsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If "".Equals(e.Value) AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    Private Sub emptyBoxesOfNone(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If CType(sender, BindingSource).Count > 0 Then Return
        For Each b As Binding In CType(sender, BindingSource).CurrencyManager.Bindings
            If b.PropertyName = "Text" Then b.Control.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Lets a click on a row of the form's grids of the binding source, and each move button of its
    ''' navigators, first leave the current row as Windows does (leaveCurrentRow); lets the grids list
    ''' a row Add started once (listAddedRowOnce) and the user use the navigators' position box
    ''' (usePositionBox). Setting a move button again puts the navigator's own move after this.
    ''' </summary>
    Private Sub leaveRowFirst(ByVal bs As BindingSource, ByVal parent As Control)
        For Each c As Control In parent.Controls
            Dim clicked As Control = c
            If TypeOf c Is DataGridView AndAlso CType(c, DataGridView).DataSource Is bs Then
                AddHandler c.MouseDown, Sub() leaveCurrentRow(bs, clicked)
                listAddedRowOnce(bs, CType(c, DataGridView))
            End If
            Dim nav As BindingNavigator = TryCast(c, BindingNavigator)
            If nav IsNot Nothing AndAlso nav.BindingSource Is bs Then
                For Each item As ToolStripItem In {nav.MoveFirstItem, nav.MovePreviousItem, nav.MoveNextItem, nav.MoveLastItem}
                    If item IsNot Nothing Then AddHandler item.Click, Sub() leaveCurrentRow(bs, nav)
                Next
                nav.MoveFirstItem = nav.MoveFirstItem
                nav.MovePreviousItem = nav.MovePreviousItem
                nav.MoveNextItem = nav.MoveNextItem
                nav.MoveLastItem = nav.MoveLastItem
                usePositionBox(nav)
            End If
            leaveRowFirst(bs, c)
        Next
    End Sub

    ''' <summary>
    ''' Lets the grid list a row that Add started once when its edit ends (a save, a move): Mono's
    ''' list tells of that row as added a second time, and its grid showed it twice, the second one
    ''' blank, until its list was reset. Only the grid's rows are laid out again (a reset of the list
    ''' moves its position under Mono, and a form's PositionChanged locked its boxes), once the grid is
    ''' done with what it was doing: in the middle of a move of its own, it fails.
    ''' </summary>
    Private Sub listAddedRowOnce(ByVal bs As BindingSource, ByVal grid As DataGridView)
        Dim listed As Integer = bs.Count
        Dim relist As New Threading.SendOrPostCallback(Sub(state As Object) callHidden(GetType(DataGridView), grid, "OnListChanged", bs, New System.ComponentModel.ListChangedEventArgs(System.ComponentModel.ListChangedType.Reset, -1)))
        AddHandler bs.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                       If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso bs.Count = listed Then Threading.SynchronizationContext.Current.Post(relist, Nothing)
                                       listed = bs.Count
                                   End Sub
    End Sub

    ''' <summary>
    ''' Lets the user go to a record by its number in the navigator's position box, as on Windows.
    ''' Mono lays out the box, of the fixed size its designer set, 18 wide on top of Move previous
    ''' (a click on it moved to the previous record): sized by itself, at its designer's width at
    ''' least, it sits beside it. Mono's navigator does nothing on Enter in the box; here Enter
    ''' leaves the current row (leaveCurrentRow) and moves to the number typed, and the box shows
    ''' the position again.
    ''' </summary>
    Friend Sub usePositionBox(ByVal nav As BindingNavigator)
        Dim box As ToolStripTextBox = CType(nav.PositionItem, ToolStripTextBox)
        box.Control.MinimumSize = New Drawing.Size(box.Width, 0)
        box.AutoSize = True
        AddHandler box.KeyDown, Sub(sender As Object, e As KeyEventArgs) If e.KeyCode = Keys.Enter Then moveToPosition(nav)
    End Sub

    Private Sub moveToPosition(ByVal nav As BindingNavigator)
        Dim position As Integer
        If Integer.TryParse(nav.PositionItem.Text, position) AndAlso position - 1 <> nav.BindingSource.Position Then
            leaveCurrentRow(nav.BindingSource, nav)
            nav.BindingSource.Position = position - 1
        End If
        nav.PositionItem.Text = CStr(nav.BindingSource.Position + 1)
    End Sub

    ''' <summary>
    ''' Writes the boxes into the current row, and the box in focus into its own row whichever of
    ''' the form's binding sources it is bound to (that row's edit ended, or the filter that follows
    ''' the move drops what was written), as Windows' navigator does by validating the box in focus
    ''' (Mono's moves at once, and what was typed there was lost), and puts a row that Add started
    ''' into its table. Mono's grid, told of that row only as the position moves, lists it
    ''' a second time, and where its list is sorted rebuilds its rows in the middle of the move
    ''' and fails ("Index was out of range"), which ends the program.
    ''' </summary>
    Private Sub leaveCurrentRow(ByVal bs As BindingSource, ByVal clicked As Control)
        For Each b As Binding In focusedControl(clicked).DataBindings
            If b.BindingManagerBase Is bs.CurrencyManager Then Continue For
            writeChangedBoxes(b.BindingManagerBase, False)
            b.BindingManagerBase.EndCurrentEdit()
        Next
        writeBoundValues(bs)
        If TypeOf bs.Current Is DataRowView AndAlso CType(bs.Current, DataRowView).IsNew Then
            bs.EndEdit()
            bs.ResetBindings(False)
        End If
    End Sub

    ''' <summary>What a binding raising Format shows in its box: the value, converted as Mono's Binding converts it.</summary>
    Private Function formatted(ByVal e As ConvertEventArgs) As Object
        If e.Value Is Nothing OrElse e.DesiredType.IsInstanceOfType(e.Value) Then Return e.Value
        Dim converter As System.ComponentModel.TypeConverter = System.ComponentModel.TypeDescriptor.GetConverter(e.Value)
        If converter.CanConvertTo(e.DesiredType) Then Return converter.ConvertTo(e.Value, e.DesiredType)
        Return e.Value
    End Function

    ''' <summary>
    ''' Adds a row to the binding source and makes it current, so that what is written into the
    ''' bound boxes lands in it (Mono's AddNew leaves the position where it was). Returns the row.
    ''' What the boxes changed is written into the row left first, which Mono's AddNew does not do.
    ''' </summary>
    Friend Function addCurrentRow(ByVal bs As BindingSource) As DataRowView
        If bs.Count > 0 Then writeBoundValues(bs)
        Dim row As DataRowView = CType(bs.AddNew(), DataRowView)
        bs.Position = bs.IndexOf(row)
        Return row
    End Function

    ''' <summary>
    ''' Binds a grid's binding source to its table in place of a data relation, which Mono's
    ''' BindingSource does not follow; the form filters it by the current parent. The grid is let
    ''' go meanwhile, or Mono's grid loses its bound columns.
    ''' </summary>
    Friend Sub bindToTable(ByVal grid As DataGridView, ByVal bs As BindingSource, ByVal table As DataTable)
        grid.DataSource = Nothing
        bs.DataSource = Nothing
        bs.DataMember = ""
        bs.DataSource = table
        grid.DataSource = bs
    End Sub

    ''' <summary>
    ''' Filters the binding sources bound by bindToTable to the rows of the parent's current record,
    ''' whose key column they share; a filter already set is left alone. Where boxes are bound, Mono
    ''' leaves the position past the last row filtered (the boxes fail to show that row, which stops
    ''' the position moving), so the bindings wait while the filter is set and then show the row.
    ''' </summary>
    Friend Sub filterByCurrent(ByVal parent As BindingSource, ByVal key As String, ByVal ParamArray children As BindingSource())
        Dim id As String = ""
        If parent.Current IsNot Nothing Then id = CType(parent.Current, DataRowView)(key).ToString
        Dim filter As String = key & " = '" & id & "'"
        For Each bs As BindingSource In children
            If bs.Filter <> filter Then
                bs.SuspendBinding()
                bs.Filter = filter
                bs.ResumeBinding()
                bs.ResetBindings(False)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Raises the binding source's CurrentChanged and CurrentItemChanged as its list empties and as
    ''' Add starts a row in an empty list, as Windows' does: Mono's raises neither, and the lists
    ''' filtered by its current record kept showing the rows of the record shown before.
    ''' </summary>
    Friend Sub raiseCurrentChanged(ByVal bs As BindingSource)
        AddHandler bs.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                       If bs.Count = 0 AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.Reset OrElse bs.Count = 1 AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(bs(0), DataRowView).IsNew Then
                                           For Each raise As String In {"OnCurrentChanged", "OnCurrentItemChanged"}
                                               callHidden(GetType(BindingSource), bs, raise, EventArgs.Empty)
                                           Next
                                       End If
                                   End Sub
    End Sub

    ''' <summary>
    ''' Takes the rows that a binding source filtered by filterByCurrent shows out of its table, before
    ''' the current record's rows are filled again: the table keeps the rows of the form's other
    ''' records (its adapter does not clear it), and a row deleted meanwhile must not stay.
    ''' </summary>
    Friend Sub removeCurrentRows(ByVal bs As BindingSource)
        Dim table As DataTable = CType(bs.List, DataView).Table
        For Each row As DataRow In table.Select(bs.Filter)
            table.Rows.Remove(row)
        Next
    End Sub

    ''' <summary>
    ''' Lets the check boxes bound by CheckState to a Yes/No column of the binding source show and
    ''' write it. Mono's Binding converts neither way, and an empty value (a new row) throws; it
    ''' shows unchecked.
    ''' </summary>
    Friend Sub bindCheckStates(ByVal bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            If b.PropertyName = "CheckState" Then
                AddHandler b.Format, AddressOf checkStateFormat
                AddHandler b.Parse, AddressOf checkStateParse
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lets the user type new rows into the empty last row of a grid bound to a table through a
    ''' binding source. Mono's grid, as it starts that row, takes it away while it is current,
    ''' which cancels the start and starts a second row, and it lists a started row a second time
    ''' once the table takes it. Here the grid's empty last row comes back under each row started,
    ''' and the started row goes into the table at once, unseen by the grid. Its key stays empty
    ''' until it is typed, so the data set leaves its keys to the database.
    ''' </summary>
    Friend Sub keepGridNewRow(ByVal grid As DataGridView)
        Dim bs As BindingSource = CType(grid.DataSource, BindingSource)
        CType(bs.List, DataView).Table.DataSet.EnforceConstraints = False
        AddHandler bs.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                       If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso grid.AllowUserToAddRows AndAlso CType(bs(e.NewIndex), DataRowView).IsNew Then
                                           grid.AllowUserToAddRows = False
                                           grid.AllowUserToAddRows = True
                                       End If
                                   End Sub
        AddHandler grid.UserAddedRow, Sub(sender As Object, e As DataGridViewRowEventArgs)
                                          bs.RaiseListChangedEvents = False
                                          bs.EndEdit()
                                          bs.RaiseListChangedEvents = True
                                      End Sub
    End Sub

    ''' <summary>
    ''' Ends the cell edit of a grid kept by keepGridNewRow before a save (Mono's Validate does not)
    ''' and drops the rows started in it and left empty. The grid starts no new row meanwhile; a
    ''' form that stays open shows it again.
    ''' </summary>
    Friend Sub endGridRows(ByVal grid As DataGridView)
        grid.EndEdit()
        grid.AllowUserToAddRows = False
        For Each row As DataRow In CType(CType(grid.DataSource, BindingSource).List, DataView).Table.Select("ISNULL(" & grid.Columns(0).DataPropertyName & ", '') = ''", "", DataViewRowState.Added)
            row.Delete()
        Next
    End Sub

    ''' <summary>
    ''' Lets the Delete key remove a grid's selected rows as on Windows: each removal is put to the
    ''' grid's UserDeletingRow handlers first, which may cancel it, and told to its UserDeletedRow
    ''' handlers after. Mono's grid removes the rows without either; here it then finds none selected.
    ''' </summary>
    Friend Sub deleteRowsOnKey(ByVal grid As DataGridView)
        RemoveHandler grid.KeyDown, AddressOf deleteSelectedRows
        AddHandler grid.KeyDown, AddressOf deleteSelectedRows
    End Sub

    ''' <summary>
    ''' Lays out at once the columns of a grid just set to fill its width, as Windows does: Mono's
    ''' grid fills them only on its next resize, layout or added row, which an empty list shown
    ''' maximized (sized before its Load set the mode) never has.
    ''' </summary>
    Friend Sub fillColumnsNow(ByVal grid As DataGridView)
        grid.PerformLayout()
    End Sub

    Private Sub deleteSelectedRows(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        If e.KeyCode <> Keys.Delete OrElse Not grid.AllowUserToDeleteRows Then Return
        For Each row As DataGridViewRow In New Collections.ArrayList(grid.SelectedRows)
            If row.IsNewRow Then Continue For
            Dim deleting As New DataGridViewRowCancelEventArgs(row)
            callHidden(GetType(DataGridView), grid, "OnUserDeletingRow", deleting)
            If deleting.Cancel Then Continue For
            CType(grid.DataSource, BindingSource).RemoveAt(row.Index)
            callHidden(GetType(DataGridView), grid, "OnUserDeletedRow", New DataGridViewRowEventArgs(row))
        Next
        grid.ClearSelection()
    End Sub

    ''' <summary>Calls a method of the control or binding source that its type keeps to itself (an event it raises).</summary>
    Private Sub callHidden(ByVal owner As Type, ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object())
        owner.GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, args)
    End Sub

    Private Sub checkStateFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = If(TypeOf e.Value Is Boolean AndAlso CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
    End Sub

    Private Sub checkStateParse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = (CType(e.Value, CheckState) = CheckState.Checked)
    End Sub

    Private ReadOnly tabSwitched As New EventArgs()

    ''' <summary>
    ''' Tells the Enter handler of a tab page to wait and runs it again once the tab control has
    ''' finished switching to the page: a save it runs that fails its check selects the first tab,
    ''' which Mono's tab control, still switching, leaves drawn under every other page.
    ''' </summary>
    Friend Function waitForTabSwitch(ByVal sender As Object, ByVal e As EventArgs, ByVal handler As EventHandler) As Boolean
        If e Is tabSwitched Then Return False
        CType(sender, Control).BeginInvoke(handler, sender, tabSwitched)
        Return True
    End Function

    Private listedBox As Control
    Private warnedBox As Control

    ''' <summary>
    ''' Tells the Enter (and DoubleClick) handler of a box that opens a pick list whether to open
    ''' it: once each time the user enters the box, and on each double-click. Mono raises Leave and
    ''' Enter again on the box the focus stays in when the form is activated again as the list
    ''' closes, and when the box is clicked then.
    ''' </summary>
    Friend Function opensList(ByVal sender As Object, ByVal e As EventArgs) As Boolean
        Dim box As Control = CType(sender, Control)
        If box Is listedBox AndAlso Not TypeOf e Is MouseEventArgs Then Return False
        listedBox = box
        RemoveHandler box.Leave, AddressOf listedBoxLeave
        AddHandler box.Leave, AddressOf listedBoxLeave
        Return True
    End Function

    Private Sub listedBoxLeave(ByVal sender As Object, ByVal e As EventArgs)
        If sender Is listedBox AndAlso leftForAnother(listedBox) Then listedBox = Nothing
    End Sub

    ''' <summary>
    ''' Shows the message of a box's check on Leave once and gives the box the focus back. Under
    ''' Mono the focus given back inside Leave goes on to the box being entered, which raises its
    ''' own Leave on the way, and Leave comes again on the box as the message closes.
    ''' </summary>
    Friend Sub warnOnLeave(ByVal box As Control, ByVal text As String, ByVal caption As String)
        If warnedBox IsNot Nothing OrElse Not leftForAnother(box) Then Return
        warnedBox = box
        MessageBox.Show(text, caption)
        box.BeginInvoke(New MethodInvoker(Sub()
                                              box.Focus()
                                              warnedBox = Nothing
                                          End Sub))
    End Sub

    ''' <summary>True when the focus is moving from the box to another control of its form.</summary>
    Private Function leftForAnother(ByVal box As Control) As Boolean
        Return focusedControl(box) IsNot box
    End Function

    ''' <summary>The control in focus on the form of the given control.</summary>
    Private Function focusedControl(ByVal onForm As Control) As Control
        Dim c As Control = onForm.FindForm()
        While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
            c = CType(c, ContainerControl).ActiveControl
        End While
        Return c
    End Function

    ''' <summary>
    ''' Lets the drop-downs bound by SelectedValue to a column of the binding source show nothing
    ''' where the row holds no value, as Windows does: Mono's keeps showing the item shown before
    ''' (the first of its list). The combo-box columns of the grid show the DisplayMember of the
    ''' item their value names, where Mono's show the value.
    ''' </summary>
    Friend Sub showListValues(ByVal bs As BindingSource, ByVal grid As DataGridView)
        For Each b As Binding In bs.CurrencyManager.Bindings
            If b.PropertyName = "SelectedValue" Then AddHandler b.Format, AddressOf selectedValueFormat
        Next
        AddHandler grid.CellFormatting, AddressOf comboCellFormatting
    End Sub

    Private Sub selectedValueFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsDBNull(e.Value) Then CType(sender, Binding).Control.Text = ""
    End Sub

    Private Sub comboCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim column As DataGridViewComboBoxColumn = TryCast(CType(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If column Is Nothing OrElse IsDBNull(e.Value) OrElse e.Value Is Nothing Then Return
        Dim items As BindingSource = CType(column.DataSource, BindingSource)
        Dim i As Integer = items.Find(column.ValueMember, e.Value)
        If i >= 0 Then
            e.Value = CType(items(i), DataRowView)(column.DisplayMember)
            e.FormattingApplied = True
        End If
    End Sub
End Module
