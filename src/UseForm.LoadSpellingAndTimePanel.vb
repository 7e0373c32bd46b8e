' Edits one usage record and its linked rows. On load, every table adapter gets the configured
' connection string. The activity, subject and vehicle grids are bound to their own tables, and
' each change of the current main record filters them again by USE_ID. When the form is first
' shown, it fills the pick lists and child records and adjusts the main window. A calendar panel
' writes date and time fields, and updateTime then turns them into total hours. Those hours are
' split into compensated or uncompensated time, following a duty code that the radio buttons and a
' text box keep in step.
Imports WELDEFEN.ModCyderia
Imports WELDEFEN.Module1
Imports WELDEFEN.Usage_Report

Partial Public Class UseForm
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Empties the shared frmUsage reference that UseForm_Load set, so other code stops reaching this
  ''' form after it closes.
  ''' </summary>
  Private Sub UseForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    Try
      frmUsage = Nothing
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' The main binding source is prepared with keepBoxValues and raiseCurrentChanged before the
  ''' child binding sources are bound. The first CurrentChanged filter therefore runs against grids
  ''' that are already attached to their tables.
  ''' </summary>
  Private Sub UseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' Publishes this instance through the shared frmUsage so module code can reach the form's
      ' controls.
      frmUsage = Me
      ' Every adapter is pointed at the same K9ConnString setting, so all fills and updates go to
      ' the database chosen in settings.
      Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
      Me.SuspectsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
      Me.UsageactsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
      Me.USEMainTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
      keepBoxValues(Me.USEMainBindingSource)
      raiseCurrentChanged(Me.USEMainBindingSource)
      Me.VehiclesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
      Me.UsageReportDataTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
      ' Mono's BindingSource does not follow the relations of USEMain, so the activities, subjects and
      ' vehicles are bound to their tables and filtered by the current record (USEMainBindingSource_CurrentChanged).
      bindToTable(UsageactsDataGridView, UsageactsBindingSource, WELDEFENDataSet.usageacts)
      bindToTable(SuspectsDataGridView, SuspectsBindingSource, WELDEFENDataSet.suspects)
      bindToTable(VehiclesDataGridView, VehiclesBindingSource, WELDEFENDataSet.vehicles)
      InitializeDataGridView(SuspectsDataGridView)
      InitializeDataGridView(VehiclesDataGridView)
      ' Before FillMe adds a record: under Mono a grid that still allows user-added rows cancels it.
      InitializeDataGridView(UsageactsDataGridView)
      'Setup tooltips
      ToolTip1.IsBalloon = True
      ToolTip1.BackColor = My.Settings.InfoBarPanelColor
      ToolTip1.ForeColor = My.Settings.linksColor
      ' Define UI lables
      K9Main.lblStatus.Text = "Usage records"
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try

  End Sub

  ''' <summary>
  ''' Shows the activities, subjects and vehicles of the current record (see UseForm_Load).
  ''' </summary>
  Private Sub USEMainBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles USEMainBindingSource.CurrentChanged
    Try
      ' The USE_ID of the current main record is the one key used to filter all three child
      ' binding sources.
      filterByCurrent(USEMainBindingSource, "USE_ID", UsageactsBindingSource, SuspectsBindingSource, VehiclesBindingSource)
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub btnDeleteUsage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUsage.Click
    Try
      'delete record if user has admin acess privileges (level three access)
      If AgyInfo(3) = USE_HandlerTextBox.Text Or USE_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
        ' Button2 is the default, so pressing Enter answers No and nothing is removed.
        Dim varResponse As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        ' Check the response from the delete dialog
        If varResponse = DialogResult.Yes Then
          'delete current record
          USEMainBindingSource.RemoveCurrent()
          errLevel = 0
          UpdateDB()
        Else
          MessageBox.Show("Deletion aborted!", "CYDERIA 2006", MessageBoxButtons.OK)
        End If
      Else
        MessageBox.Show("Deletion aborted! User not authorized.", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End If
    Catch ex As Exception
      ' Unlike the other handlers, this one shows ex.ToString, which includes the stack trace.
      MessageBox.Show("(CYDERIA 2006 Error) " & ex.ToString)
    End Try
  End Sub

  Private Sub UseForm_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
    Try
      ' Each resize resets the splitter to 300 pixels. SplitterDistance throws when the container
      ' is too small for that value, and the empty Catch ignores this.
      SplitContainer1.SplitterDistance = 300
    Catch ex As Exception
      'bad design -- shouldn't have to skip exceptions for something like this
    End Try
  End Sub

  ''' <summary>
  ''' Shown fires after Load, so the lists and child records are filled only once the connection
  ''' strings and grid bindings are in place.
  ''' </summary>
  Private Sub UseForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    Try
      FillLocationList()
      FillReqAgencyList()
      FillReqOfficerList()
      FillReqForList()
      fillUseAddressList()
      'Fill any children records    
      FillMe()
      'Anchors splitter distance
      SplitContainer1.SplitterDistance = 300
      ' Collapses the side panel of the main window while this form is in use.
      K9Main.Panel1.Width = 0
      ' Stores this form's name in shared AgyInfo slot 18, and the next two lines point the main
      ' window's info bar at usage reports.
      AgyInfo(18) = "UseForm"
      frmK9Main.lstInfoBar.SelectedIndex = 1
      frmK9Main.lblInfbarForm.Text = "K-9 Usage Reports"
      ' And does not short-circuit, so DateRepair can run only when all four date and time boxes
      ' parse as dates and the departure's year is 1899.
      If IsDate(USE_DateTextBox.Text) And IsDate(USE_DepartTimeTextBox.Text) And IsDate(USE_ArriveTimeTextBox.Text) And IsDate(USE_ClearTimeTextBox.Text) Then
        If Year(CDate(USE_DepartTimeTextBox.Text)) = 1899 Then
          DateRepair()
        End If
      End If
      countItems()
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Sends the narrative through Word and back over the clipboard. The text is pasted into a new
  ''' hidden document, Word's spelling or grammar dialog runs, and the whole document is copied back
  ''' into the text box.
  ''' </summary>
  Private Sub SpellOrGrammarCheck(ByVal blnSpellOnly As Boolean)
    Dim objWord As Object = Nothing
    Try


      ' An empty narrative returns before Word is started, so the Finally block has nothing to
      ' quit.
      If USE_NarrativeTextBox.Text = "" Then Exit Sub

      Dim objDoc As Object
      Dim objSelection As Object

      ' The application is held in an Object variable, so every later Word call is late-bound.
      objWord = New Microsoft.Office.Interop.Word.Application
      objDoc = objWord.Documents.Add

      'Make the session invisible.
      objWord.Visible = False
      objWord.WindowState = 0
      ' Along with minimizing and hiding Word, this moves its window off-screen so only the
      ' checking dialog is seen.
      objWord.Top = -3000

      Dim iData As IDataObject
      ' The narrative replaces whatever the user had on the clipboard, and the corrected text is
      ' left there afterwards.
      Clipboard.SetDataObject(USE_NarrativeTextBox.Text)

      With objWord
        ' objSelection is the document itself, not Word's Selection, so Content covers the entire
        ' pasted text.
        objSelection = objDoc
        objSelection.Content.Paste()
        objSelection.Activate()
        If blnSpellOnly Then
          objSelection.CheckSpelling()
        Else
          objSelection.CheckGrammar()
        End If
        ' This runs after the user closes Word's check dialog, and it copies back the whole
        ' document with any corrections applied.
        objSelection.Content.Copy()

        ' Get the corrected text from the Clipboard 
        iData = Clipboard.GetDataObject
        ' Only a plain-text result is accepted; if there is none, the narrative stays as it was.
        If iData.GetDataPresent(DataFormats.Text) Then
          USE_NarrativeTextBox.Text = CType(iData.GetData(DataFormats.Text), String)
        End If

        ' Marking the document saved lets Close discard it without a save prompt.
        objSelection.Saved = True
        .visible = False
        objSelection.Close()
        objSelection = Nothing
        objWord.Quit()
        ' Clearing objWord after Quit keeps the Finally block from quitting Word a second time.
        objWord = Nothing
      End With

      MessageBox.Show("The spelling check is complete.", "Spell Checker", MessageBoxButtons.OK, MessageBoxIcon.Information)

      ' Catch exception if MS Word is not installed.
    Catch ex As Runtime.InteropServices.COMException
      ' Any COM failure, not only a missing Word install, shows this install message.
      MessageBox.Show("Microsoft Word must be installed for Spell/Grammar Check to run.", "Spell Checker")
    Catch ex As Exception
      MessageBox.Show("An error has occured.", "Spell Checker")
    Finally
      ' Reached after an exception left Word running; Quit(False) closes it without saving.
      If objWord IsNot Nothing Then objWord.Quit(False)
    End Try

  End Sub
  Private Sub btnSpellChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpellChecker.Click
    'Checks spelling and grammar using Microsft Word.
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

  ''' <summary>
  ''' When the activity position changes, the radio buttons are set from the duty code in
  ''' USE_DutyStatTextBox. Val reads the leading number, and a code other than 1, 2 or 3 leaves the
  ''' radios unchanged.
  ''' </summary>
  Private Sub UsageactsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsageactsBindingSource.PositionChanged
    'This rill work for all recordtypes
    Try
      Select Case Val(USE_DutyStatTextBox.Text)
        Case 1
          RbOnduty.Checked = True
        Case 2
          RbOffComp.Checked = True
        Case 3
          RbOffNonComp.Checked = True
      End Select
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Each duty radio writes its code back and moves the total hours into one column. For example,
  ''' with a total of 3.5 hours, off-duty non-comp gives uncomp 3.5 and comp 0, while on-duty and
  ''' off-duty comp give comp 3.5 and uncomp 0.
  ''' </summary>
  Private Sub RbOffNonComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbOffNonComp.CheckedChanged
    Try
      If RbOffNonComp.Checked Then
        USE_DutyStatTextBox.Text = "3"
        USE_UnCompTextBox.Text = USE_TotTimeTextBox.Text
        USE_CompTimeTextBox.Text = "0"
      End If
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub RbOnduty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbOnduty.CheckedChanged
    Try
      If RbOnduty.Checked Then
        USE_DutyStatTextBox.Text = "1"
        USE_UnCompTextBox.Text = "0"
        USE_CompTimeTextBox.Text = USE_TotTimeTextBox.Text
        USE_UnCompTextBox.Text = 0
      End If
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub RbOffComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbOffComp.CheckedChanged
    Try
      If RbOffComp.Checked Then
        USE_DutyStatTextBox.Text = "2"
        USE_CompTimeTextBox.Text = USE_TotTimeTextBox.Text
        USE_UnCompTextBox.Text = "0"
      End If
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Also opens on a double-click of the subjects grid. The shared InfoPass and myGuid are set
  ''' before the Suspects form is created, so that form can find the current usage record.
  ''' </summary>
  Private Sub btnSuspects_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuspects.Click, SuspectsDataGridView.DoubleClick
    Try
      InfoPass = "Usage"
      myGuid = USE_IDTextBox.Text
      K9Main.lblStatus.Text = "Subjects report"
      Dim frmChild As New Suspects
      frmChild.MdiParent = K9Main
      frmChild.Show()
      ' Enabled after Show, so this overrides whatever state the child form gave the button while
      ' it loaded.
      frmChild.btnAddSuspect.Enabled = True
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub btnAutoNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoNumber.Click
    Try
      ' Builds the number from "U-", the first two characters of AgyInfo(2), and the last two
      ' digits of the year. Then month, day, hour, minute and second follow with no zero padding;
      ' for example, month 3, day 5, 9:04:07 adds "35947" after the year digits.
      USE_AgyNumTextBox.Text = "U-" & Mid(AgyInfo(2), 1, 2) & Mid(CStr(Year(Now)), 3, 2) & CStr(Month(Now)) & CStr(Microsoft.VisualBasic.Day(Now)) & CStr(Hour(Now)) & CStr(Minute(Now)) & CStr(Second(Now))
      USE_DepartTimeTextBox.Focus()
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  Private Sub btnAddUsage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUsage.Click
    Try
      ' FirstSave is raised after the new record exists, for other code to read when the record is
      ' first saved.
      newUsageRecord()
      FirstSave = True
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Derives the total hours from the arrive and clear times, each rounded to two places; an
  ''' arrival at 10:00 and a clear at 12:20 give 2.33. A missing or unparsable arrive or clear time
  ''' exits with nothing changed. A usage date that is not a date makes CDate throw, which reaches
  ''' the error message.
  ''' </summary>
  Private Sub updateTime()
    Try
      Dim dteDate As Date
      Dim dteDepart As Date
      Dim dteUsageStart As Date
      Dim dteUsageEnd As Date
      Dim strTotalTime As String

      dteDate = CDate(USE_DateTextBox.Text)
      If USE_DepartTimeTextBox.Text <> "" And IsDate(USE_DepartTimeTextBox.Text) And Not IsDBNull(USE_DepartTimeTextBox.Text) Then
        dteDepart = CDate(USE_DepartTimeTextBox.Text)
      End If
      If USE_ArriveTimeTextBox.Text <> "" And IsDate(USE_ArriveTimeTextBox.Text) And Not IsDBNull(USE_ArriveTimeTextBox.Text) Then
        dteUsageStart = CDate(USE_ArriveTimeTextBox.Text)
      Else
        Exit Sub
      End If
      If USE_ClearTimeTextBox.Text <> "" And IsDate(USE_ClearTimeTextBox.Text) And Not IsDBNull(USE_ClearTimeTextBox.Text) Then
        dteUsageEnd = CDate(USE_ClearTimeTextBox.Text)
      Else
        Exit Sub
      End If

      If dteUsageEnd >= dteUsageStart Then
        strTotalTime = Math.Round(dteUsageEnd.Subtract(dteUsageStart).TotalHours, 2).ToString
        USE_TotTimeTextBox.Text = strTotalTime

      Else
        ' A clear time earlier than the arrival gives a total of "0" and returns before the comp
        ' and uncomp boxes are updated.
        USE_TotTimeTextBox.Text = "0"
        Exit Sub
      End If

      If USE_TotTimeTextBox.Text <> "" And Not IsDBNull(USE_TotTimeTextBox.Text) Then

        ' TabPage5 is selected while the comp and uncomp boxes are written, then TabPage1 is
        ' selected, whichever tab was showing before.
        TabControl1.SelectedTab = TabPage5
        ' Unlike RbOnduty_CheckedChanged, a status other than 3 fills only the comp box and leaves
        ' the uncomp box as it was.
        If Val(USE_DutyStatTextBox.Text) = 3 Then
          USE_UnCompTextBox.Text = USE_TotTimeTextBox.Text
          USE_CompTimeTextBox.Text = "0"
        Else
          USE_CompTimeTextBox.Text = USE_TotTimeTextBox.Text
        End If
        TabControl1.SelectedTab = TabPage1

        ' Focus moves on according to which calendar field was edited; "finish" and any unlisted
        ' sender also clear noSelList.
        Select Case CalSender
          Case "UseDate"
            USE_DepartTimeTextBox.Focus()
          Case "start"
            USE_ClearTimeTextBox.Focus()
          Case "finish"
            noSelList = False
            USE_ClearTimeTextBox.Focus()
          Case "depart"
            USE_ArriveTimeTextBox.Focus()
          Case Else
            noSelList = False
            USE_ClearTimeTextBox.Focus()

        End Select
      End If
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Writes the panel's value into the field named by CalSender, hides the panel and moves focus
  ''' on. A typed date in MaskedTextBox1 plus a typed time in MaskedTextBox2 take precedence;
  ''' otherwise the calendar date is combined with the current time.
  ''' </summary>
  Private Sub BbtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BbtnOk.Click
    Try
      Select Case CalSender
        Case "depart"
          DateRem = MonthCalendar1.SelectionRange.Start
          ' Picking a departure also sets the usage date, from the typed date or else the calendar.
          If IsDate(MaskedTextBox1.Text) Then
            USE_DateTextBox.Text = MaskedTextBox1.Text
          Else
            USE_DateTextBox.Text = CStr(DateRem)
          End If
          If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
            USE_DepartTimeTextBox.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
          Else
            USE_DepartTimeTextBox.Text = CStr(DateRem) & " " & Format(DateTime.Now, "Short time")
          End If
          Panel1.Height = 17
          Panel1.Visible = False
          USE_ArriveTimeTextBox.Focus()
        Case "arrive"
          DateRem = MonthCalendar1.SelectionRange.Start
          If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
            USE_ArriveTimeTextBox.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
          Else
            USE_ArriveTimeTextBox.Text = CStr(DateRem) & " " & Format(DateTime.Now, "Short time")
          End If
          Panel1.Height = 17
          Panel1.Visible = False
          USE_ClearTimeTextBox.Focus()
        Case "clear"
          DateRem = MonthCalendar1.SelectionRange.Start
          If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
            USE_ClearTimeTextBox.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
          Else
            USE_ClearTimeTextBox.Text = CStr(DateRem) & " " & Format(DateTime.Now, "Short time")
          End If
          Panel1.Height = 17
          Panel1.Visible = False
          USE_ClearTimeTextBox.Focus()
        Case "UseDate"
          DateRem = MonthCalendar1.SelectionRange.Start
          If IsDate(MaskedTextBox1.Text) Then
            USE_DateTextBox.Text = MaskedTextBox1.Text
          Else
            USE_DateTextBox.Text = CStr(DateRem)
          End If
          Panel1.Height = 17
          Panel1.Visible = False
          MaskedTextBox2.Visible = True
          USE_DepartTimeTextBox.Focus()
        ' An unknown sender writes nothing, but updateTime below still recomputes from the current
        ' boxes.
        Case Else

      End Select
      updateTime()
      ' DateRem is cleared after every use, so each OK reads the calendar afresh.
      DateRem = Nothing
    Catch ex As Exception
      MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub



End Class
