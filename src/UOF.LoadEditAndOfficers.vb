Imports WELDEFEN.Module1

Partial Public Class UOF
    Inherits System.Windows.Forms.Form

    Dim CalSender As String 'WHICH DATE BOX THE CALENDAR PANEL FILLS
    ''' <summary>
    ''' Holds the calendar's start date between a calendar pick and the OK click, and is reset to
    ''' the Date default once the OK click has used it.
    ''' </summary>
    Dim DateRem As Date
    ''' <summary>
    ''' Stays 0 when the Handler and K-9 boxes are filled and is set to 1 when either is blank.
    ''' btnExit and btnAddOfficer read it after the save runs, and any nonzero value stops them.
    ''' </summary>
    Dim errLevel As Integer = 0
    ''' <summary>
    ''' Selects which reports FillMe loads, and is stamped into the USE_ID of each report added
    ''' here.
    ''' </summary>
    Dim useID As String 'THE USAGE RECORD THIS FORM WAS OPENED FOR

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub validateUOF()
        ' Both checks always run, even after the first one fails, so every blank box gets its own
        ' error icon in a single pass. A box that passes has its error cleared, so an icon from an
        ' earlier save does not linger.
        Try
            'reset error count at zero
            errLevel = 0

            If UOF_HandlerTextBox.Text = "" Then
                ErrorProvider1.SetError(UOF_HandlerTextBox, "Handler field cannot be blank!")
                errLevel = 1
                ' Both required boxes sit on the first tab, so a failure switches to it and the
                ' flagged box can be seen.
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(UOF_HandlerTextBox, "")
            End If
            If UOF_K9TextBox.Text = "" Then
                ErrorProvider1.SetError(UOF_K9TextBox, "K-9 field cannot be blank!")
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(UOF_K9TextBox, "")
            End If

            ' The outcome is shown on the main window's status label, not on this form.
            If errLevel > 0 Then
                K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
                K9Main.lblStatus.ForeColor = Color.Red
            Else
                K9Main.lblStatus.Text = "Validation successful."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateDB()
        ' Pending edits are pushed into the bound row and the edit is closed before GetChanges
        ' runs. Without this, text still being typed would not count as a change.
        Me.Validate()
        writeBoundValues(Me.UOFBindingSource)
        Me.UOFBindingSource.EndEdit()
        ' Each GetChanges call returns a copy holding only the rows in one state, or Nothing when
        ' there are none. For example, one new report plus one edited report gives a Deleted copy
        ' of Nothing, an Added copy with one row and a Modified copy with one row.
        Dim myDT_Deleted As WELDEFENDataSet.UOFDataTable = CType(Me.WELDEFENDataSet.UOF.GetChanges(DataRowState.Deleted), WELDEFENDataSet.UOFDataTable)
        Dim myDT_New As WELDEFENDataSet.UOFDataTable = CType(Me.WELDEFENDataSet.UOF.GetChanges(DataRowState.Added), WELDEFENDataSet.UOFDataTable)
        Dim myDT_Updated As WELDEFENDataSet.UOFDataTable = CType(Me.WELDEFENDataSet.UOF.GetChanges(DataRowState.Modified), WELDEFENDataSet.UOFDataTable)
        Try
            ' The database gets the three sets in a fixed order: deletions, then inserts, then
            ' updates.
            If Not myDT_Deleted Is Nothing Then
                Me.UOFTableAdapter.Update(myDT_Deleted)
            End If
            If Not myDT_New Is Nothing Then
                Me.UOFTableAdapter.Update(myDT_New)
            End If
            If Not myDT_Updated Is Nothing Then
                Me.UOFTableAdapter.Update(myDT_Updated)
            End If
            ' The updates ran on copies, so the rows in the form's own table still carry their
            ' pending states. AcceptChanges marks them unchanged so the next save does not send
            ' them again. If any update throws, this line is skipped and every change stays
            ' pending for the next save.
            Me.WELDEFENDataSet.UOF.AcceptChanges()
        Catch cUpdate As System.Data.DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The copies exist only for this save, so they are disposed whether it succeeded or
            ' failed.
            If Not myDT_Deleted Is Nothing Then
                myDT_Deleted.Dispose()
            End If
            If Not myDT_New Is Nothing Then
                myDT_New.Dispose()
            End If
            If Not myDT_Updated Is Nothing Then
                myDT_Updated.Dispose()
            End If
        End Try
    End Sub

    Private Sub UOF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' LookUp and Names write their picks into frmUOF, so it must be the form on screen.
            frmUOF = Me
            ' All four adapters get the connection from settings here, before any Fill below runs.
            Me.UOFTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.UOFofficersTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            ' Must run while both binding sources are already set but before any data is filled.
            keepBoxValues(Me.UOFBindingSource, Me.UOFofficersBindingSource)
            Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.UOFreportTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            ' UseForm puts its USE_ID in myGuid before it opens this form.
            useID = myGuid
            ' Mono's BindingSource neither picks up nor follows the current report through the
            ' relation UOFUOFofficers, so the officers are bound to their table and filtered by the
            ' current report (bindToTable). The grid is set up before the fill: a grid that still lets
            ' users add rows starts a blank officer row under Mono when the filled list moves, and the
            ' next added officer fails.
            bindToTable(UOFofficersDataGridView, UOFofficersBindingSource, Me.WELDEFENDataSet.UOFofficers)
            ' The grid is set up and bound before FillMe, so the first fill already lands in the
            ' configured grid.
            InitializeDataGridView(UOFofficersDataGridView)
            FillMe()
            ' Agency data is loaded into the same data set. It is not tied to a report.
            Me.AgencyInfoTableAdapter.Fill(Me.WELDEFENDataSet.AgencyInfo)
            'Setup tooltips
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
            K9Main.lblStatus.Text = "Use of Force reports"
            ' These values go together with the ones btnExit restores ("UseForm" and index 1) when
            ' the form closes.
            AgyInfo(18) = "UseOfForce"
            frmK9Main.lstInfoBar.SelectedIndex = 14
            frmK9Main.lblInfbarForm.Text = "Use of Force Report"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the reports of the usage record and the officers of each report.
    ''' </summary>
    Private Sub FillMe()
        ' Only the reports of the usage record passed in through useID are loaded.
        Me.UOFTableAdapter.FillByUseID(Me.WELDEFENDataSet.UOF, useID)
        ' The officers table is emptied once by hand, because the fill loop below is set not to
        ' clear it.
        Me.WELDEFENDataSet.UOFofficers.Clear()
        ' With ClearBeforeFill off, each per-report fill appends to the table instead of replacing
        ' it. Two reports with 3 and 2 officers give 5 rows. With it left on, only the last
        ' report's officers would remain. Because of the Clear above, calling FillMe again does
        ' not duplicate rows.
        Me.UOFofficersTableAdapter.ClearBeforeFill = False
        For Each uofRow As WELDEFENDataSet.UOFRow In Me.WELDEFENDataSet.UOF
            Me.UOFofficersTableAdapter.FillByUOFID(Me.WELDEFENDataSet.UOFofficers, uofRow.UOF_ID)
        Next
    End Sub

    ''' <summary>
    ''' Shows the officers of the current report (see UOF_Load).
    ''' </summary>
    Private Sub UOFBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UOFBindingSource.CurrentChanged
        Try
            ' The officer list is re-filtered on the new report's UOF_ID before the combo boxes
            ' are corrected.
            filterByCurrent(UOFBindingSource, "UOF_ID", UOFofficersBindingSource)
            ' Mono leaves a drop-down list on the last report's item where this report has none, and
            ' a save would write that item into this report.
            If UOFBindingSource.Current Is Nothing Then Exit Sub
            For Each b As Binding In UOFBindingSource.CurrencyManager.Bindings
                ' Only combo boxes whose bound field is DBNull in the current row are cleared.
                ' SelectedIndex -1 shows no item, so nothing is written back to the row.
                If TypeOf b.Control Is ComboBox AndAlso IsDBNull(CType(UOFBindingSource.Current, DataRowView)(b.BindingMemberInfo.BindingField)) Then CType(b.Control, ComboBox).SelectedIndex = -1
            Next
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddUOF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUOF.Click
        Try
            ' The new row becomes current before its boxes are filled, so the values below go into
            ' the new report and not the one shown before.
            addCurrentRow(UOFBindingSource)
            TabControl1.SelectedTab = TabPage1
            ' Each report gets a new GUID as its key. Officers added later copy this value as
            ' their link to the report.
            UOF_IDTextBox.Text = System.Guid.NewGuid.ToString()
            USE_IDTextBox.Text = useID
            UOF_RptDateTextBox.Text = Format(Date.Now, "General Date")
            ' The handler and K-9 defaults come from AgyInfo, so validateUOF's blank checks pass
            ' unless the user clears these boxes.
            UOF_HandlerTextBox.Text = AgyInfo(3)
            UOF_K9TextBox.Text = AgyInfo(5)
            UOF_LocTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteUOF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUOF.Click
        Try
            ' Nothing is deleted when no report is loaded.
            If UOFBindingSource.Count < 1 Then Exit Sub
            'delete record if user has admin acess privileges (level three access)
            If AgyInfo(3) = UOF_HandlerTextBox.Text Or UOF_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                ' Button2 (No) is the default, so pressing Enter declines the deletion.
                Dim varResponse As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If varResponse = DialogResult.Yes Then
                    ' RemoveCurrent only marks the row Deleted. UpdateDB then picks it up through
                    ' GetChanges and sends the delete to the database.
                    UOFBindingSource.RemoveCurrent()
                    ' errLevel is set to 0 here because UpdateDB never changes it, so a failure
                    ' left from an earlier validation does not block leaving the form or adding
                    ' officers.
                    errLevel = 0
                    UpdateDB()
                Else
                    MessageBox.Show("Deletion aborted!", "CYDERIA 2006", MessageBoxButtons.OK)
                End If
            Else
                MessageBox.Show("Deletion aborted! User not authorized.", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' The save button's own handler runs the save, and errLevel is read only after it
            ' returns.
            UOFBindingNavigatorSaveItem.PerformClick()
            ' A nonzero errLevel keeps this form open so the errors can be corrected.
            If errLevel = 0 Then
                K9Main.lblStatus.Text = "Usage records"
                AgyInfo(18) = "UseForm"
                frmK9Main.lstInfoBar.SelectedIndex = 1
                frmK9Main.lblInfbarForm.Text = "K-9 Usage Reports"
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddOfficer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddOfficer.Click
        Try
            ' The report is saved first, so the officer has a stored report to belong to.
            UOFBindingNavigatorSaveItem.PerformClick()
            ' Stops when there is no report to attach the officer to, or when the save just run
            ' left validation errors.
            If UOFBindingSource.Count < 1 Or errLevel <> 0 Then Exit Sub
            addCurrentRow(UOFofficersBindingSource)
            UOFoff_IDTextBox.Text = System.Guid.NewGuid.ToString()
            ' The officer's UOF_ID is copied from the current report's key box. filterByCurrent
            ' filters the officer list by this same field, so the new officer appears under this
            ' report.
            UOF_IDTextBox1.Text = UOF_IDTextBox.Text
            ' The name box is editable only while an officer is being added. Saving or deleting
            ' locks it again.
            UOFoff_NameTextBox.Enabled = True
            UOFoff_NameTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSaveOfficer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveOfficer.Click
        Try
            Me.Validate()
            writeBoundValues(Me.UOFofficersBindingSource)
            Me.UOFofficersBindingSource.EndEdit()
            ' The whole officers table is sent, not copies, so the adapter accepts each row's
            ' changes itself. This differs from UpdateDB, which works on copies and calls
            ' AcceptChanges afterward.
            Me.UOFofficersTableAdapter.Update(Me.WELDEFENDataSet.UOFofficers)
            UOFoff_NameTextBox.Enabled = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteOfficer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOfficer.Click
        Try
            ' Nothing is deleted when the current report has no officers.
            If UOFofficersBindingSource.Count < 1 Then Exit Sub
            Dim okToDelete As DialogResult
            okToDelete = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If okToDelete = System.Windows.Forms.DialogResult.Yes Then
                UOFofficersBindingSource.RemoveCurrent()
                ' The delete is sent right away, with no separate save step.
                Me.UOFofficersTableAdapter.Update(Me.WELDEFENDataSet.UOFofficers)
                UOFoff_NameTextBox.Enabled = False
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The button's own text decides whether the report opens or closes.
    ''' </summary>
    Private Sub btnUOFreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUOFreport.Click
        Try
            ' Any button text other than these two does nothing.
            Select Case Me.btnUOFreport.Text
                Case "View Report"
                    ' Constraints are turned off before the fill, so report rows that break the
                    ' report data set's keys or relations load instead of throwing.
                    Me.DsTngReport.EnforceConstraints = False
                    ' Only the report whose key is in UOF_IDTextBox is loaded, that is, the report
                    ' now showing in the form.
                    Me.UOFreportTableAdapter.Fill(Me.DsTngReport.UOFreport, Me.UOF_IDTextBox.Text)
                    Me.ReportViewer1.RefreshReport()
                    ' The report viewer and the tab control take turns being visible.
                    Me.TabControl1.Visible = False
                    Me.ReportViewer1.Visible = True
                    Me.btnUOFreport.Text = "Close Report"
                Case "Close Report"
                    Me.ReportViewer1.Visible = False
                    Me.TabControl1.Visible = True
                    Me.btnUOFreport.Text = "View Report"
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UOF_HandlerTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UOF_HandlerTextBox.DoubleClick, UOF_HandlerTextBox.Enter
        ' Handles both Enter and DoubleClick. opensList decides whether this event should open the
        ' lookup at all.
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' Gpass tells LookUp which field the picked value belongs to.
            Gpass = "UOF_Handler"
            Dim lForm As New LookUp
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UOF_K9TextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UOF_K9TextBox.DoubleClick, UOF_K9TextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "UOF_K9"
            Dim lForm As New LookUp
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the handler and K-9 boxes, this lookup opens only on a double-click, not when the box
    ''' is entered.
    ''' </summary>
    Private Sub UOF_ReviewByTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UOF_ReviewByTextBox.DoubleClick
        Try
            Gpass = "UOF_ReviewBy"
            Dim lForm As New LookUp
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnInsertReview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertReview.Click
        Try
            ' The reviewer is the same AgyInfo(3) value that new reports use as their handler.
            UOF_ReviewByTextBox.Text = AgyInfo(3)
            ' Date.Now is turned into text with the current culture's default date and time
            ' format.
            UOF_RevDateTextBox.Text = Date.Now
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNames.Click
        Try
            ' Tells the name form to write the picked person into this form's subject fields.
            InfoPass = "UOF"
            Dim newName As New Names
            newName.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' UseForm puts its narrative on the clipboard when it opens this form; it is pasted here.
    ''' </summary>
    Private Sub btnImportNarrative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportNarrative.Click
        Try
            Dim iData As IDataObject = Clipboard.GetDataObject
            If iData.GetDataPresent(DataFormats.Text) Then
                ' Setting SelectedText inserts at the caret and replaces any selection, so the
                ' existing narrative is kept around the pasted text.
                UOF_NarrativeTextBox.SelectedText = CType(iData.GetData(DataFormats.Text), String)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SpellOrGrammarCheck(ByVal blnSpellOnly As Boolean)
        ' Declared as Object outside the Try, so the Finally block can reach it. All Word calls
        ' below are late-bound.
        Dim objWord As Object = Nothing
        Try
            ' An empty narrative returns before Word is started, so Finally finds objWord still
            ' Nothing.
            If UOF_NarrativeTextBox.Text = "" Then Exit Sub

            Dim objDoc As Object
            Dim objSelection As Object

            objWord = New Microsoft.Office.Interop.Word.Application
            objDoc = objWord.Documents.Add

            'Make the session invisible.
            objWord.Visible = False
            objWord.WindowState = 0
            ' Word's window is moved far off-screen as well as hidden.
            objWord.Top = -3000

            Dim iData As IDataObject
            ' The narrative travels into Word, and back out again, through the system clipboard,
            ' which replaces whatever the user last copied.
            Clipboard.SetDataObject(UOF_NarrativeTextBox.Text)

            With objWord
                ' objSelection holds the document itself, so Content covers all of its text.
                objSelection = objDoc
                objSelection.Content.Paste()
                objSelection.Activate()
                If blnSpellOnly Then
                    objSelection.CheckSpelling()
                Else
                    objSelection.CheckGrammar()
                End If
                ' The checked text is copied back to the clipboard, and the box is overwritten
                ' from there.
                objSelection.Content.Copy()

                ' Get the corrected text from the Clipboard 
                iData = Clipboard.GetDataObject
                If iData.GetDataPresent(DataFormats.Text) Then
                    UOF_NarrativeTextBox.Text = CType(iData.GetData(DataFormats.Text), String)
                End If

                ' The document is marked as saved so Close does not prompt to save it.
                objSelection.Saved = True
                .visible = False
                objSelection.Close()
                objSelection = Nothing
                objWord.Quit()
                ' objWord is cleared after Quit, so Finally's Quit(False) runs only when an error
                ' left Word open.
                objWord = Nothing
            End With

            MessageBox.Show("The spelling check is complete.", "Spell Checker", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Catch exception if MS Word is not installed.
        Catch ex As Runtime.InteropServices.COMException
            ' Word's COM classes raise a COMException when the instance cannot be created.
            MessageBox.Show("Microsoft Word must be installed for Spell/Grammar Check to run.", "Spell Checker")
        Catch ex As Exception
            MessageBox.Show("An error has occured.", "Spell Checker")
        Finally
            If objWord IsNot Nothing Then objWord.Quit(False)
        End Try
    End Sub

    Private Sub btnSpellChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpellChecker.Click
        Try
            SpellOrGrammarCheck(True)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnGrammerCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrammerCheck.Click
        Try
            SpellOrGrammarCheck(False)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "Calendar panel"

    ''' <summary>
    ''' Opens the date panel for the box named by strSender, showing its date and time, or now.
    ''' </summary>
    Private Sub showCalendar(ByVal strSender As String, ByVal txtDate As TextBox)
        ' CalSender is stored now and read later by calTarget when OK or Cancel is clicked.
        CalSender = strSender
        Me.Panel1.Height = 189
        Me.Panel1.Visible = True
        ' The masks are cleared so the formatted date and time can be placed in the boxes without
        ' being forced into a mask. The Enter handlers put the masks back.
        MaskedTextBox1.Mask = ""
        MaskedTextBox2.Mask = ""
        ' When the target box does not hold a valid date, the panel starts at the current date and
        ' time.
        If IsDate(txtDate.Text) Then
            MaskedTextBox1.Text = Format(CDate(txtDate.Text), "Short date")
            MaskedTextBox2.Text = Format(CDate(txtDate.Text), "Short time")
        Else
            MaskedTextBox1.Text = Format(DateAndTime.Now, "Short date")
            MaskedTextBox2.Text = Format(DateAndTime.Now, "Short time")
        End If
    End Sub

    ''' <summary>
    ''' The box the date panel fills, chosen by CalSender.
    ''' </summary>
    Private Function calTarget() As TextBox
        ' Any CalSender other than "exam", including Nothing before the panel has been opened,
        ' selects the occurrence box.
        If CalSender = "exam" Then Return UOF_ExamTimeTextBox
        Return UOF_OccDateTextBox
    End Function

    Private Sub btnUdateCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdateCal.Click
        Try
            showCalendar("occur", UOF_OccDateTextBox)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExamDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExamDate.Click
        Try
            showCalendar("exam", UOF_ExamTimeTextBox)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BbtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BbtnOk.Click
        Try
            DateRem = MonthCalendar1.SelectionRange.Start
            ' When both boxes parse, typing "03/14/06" and "09:30" gives "03/14/06 09:30" in the
            ' target box. And evaluates both IsDate calls every time.
            If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
                calTarget.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
            Else
                ' If either masked box is not a date, the calendar selection is used with the current time.
                calTarget.Text = CStr(DateRem) & " " & Format(DateTime.Now, "Short time")
            End If
            Panel1.Visible = False
            calTarget.Focus()
            ' DateRem is reset so the next pick starts from nothing.
            DateRem = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Cancel leaves the target box unchanged.
            Panel1.Visible = False
            calTarget.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Calendar picks go into the date box as short-date text, with the mask cleared first.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged, MonthCalendar1.DateSelected
        Try
            ' Handles both DateChanged and DateSelected, so scrolling the calendar also rewrites
            ' the date box.
            DateRem = MonthCalendar1.SelectionRange.Start
            MaskedTextBox1.Mask = ""
            MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MaskedTextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.Enter
        Try
            ' The mask is set only while the user types.
            MaskedTextBox1.Mask = "00/00/00"
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MaskedTextBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.Enter
        Try
            ' A mask of four digits split by a colon is applied when the time box is entered.
            MaskedTextBox2.Mask = "00:00"
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
