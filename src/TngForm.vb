Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TngForm
    Inherits System.Windows.Forms.Form

    Dim CalSender As String 'USED FOR DETECTS WHICH TIME BOX IS MODIFIED BY CAL
    Dim TimeChange As String 'USED TO DECT THE AUTO CAL TIME CHANGE
    Dim errLevel As Integer = 0 'USED FOR CHECKING REQUIRED FIELDS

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

    Friend WithEvents lnkUpdate As System.Windows.Forms.LinkLabel
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuDeleteAct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewActivityRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPictures As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    Private Sub TngForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' LookUp and TngActs write through frmTngForm; Load sets it again.
            frmTngForm = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            frmTngForm = Me
            Me.TrainingTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.TrainingactsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.DataTable1TableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            ' Mono does not follow the relation trainingtrainingacts: the activities are bound to their
            ' table and filtered by the current record (TrainingBindingSource_CurrentItemChanged).
            bindToTable(TrainingactsDataGridView, TrainingactsBindingSource, Me.WELDEFENDataSet.trainingacts)
            InitializeDataGridView(TrainingactsDataGridView)
            setBindingConversions(Me)
            bindCheckStates(Me.TrainingBindingSource)
            keepBoxValues(Me.TrainingBindingSource)
            'Setup tooltips
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
            K9Main.lblStatus.Text = "Training records"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' What Mono's binding lacks besides check boxes (bindCheckStates): it binds a box only once the
    ''' box has a window, which boxes on tabs not yet shown lack, and it cannot read an emptied number
    ''' or date box as no value (it then refuses to let the box, and the form, be left or closed).
    ''' </summary>
    Private Sub setBindingConversions(ByVal parent As Control)
        For Each c As Control In parent.Controls
            If c.DataBindings.Count > 0 Then
                Dim h As IntPtr = c.Handle
            End If
            For Each b As Binding In c.DataBindings
                AddHandler b.Parse, AddressOf emptyToNull
            Next
            setBindingConversions(c)
        Next
    End Sub

    Private Sub emptyToNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" AndAlso e.DesiredType IsNot GetType(String) Then
            e.Value = DBNull.Value
        End If
    End Sub

    Private Sub TngForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            FillMe()
            K9Main.Panel1.Width = 0
            AgyInfo(18) = "TrainingForm"
            frmK9Main.lstInfoBar.SelectedIndex = 3
            frmK9Main.lblInfbarForm.Text = "Training Report"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' InfoPass "new" (Training's New button) adds a record; otherwise the record whose TNG_ID is in
    ''' myGuid (Training's grid) is loaded. Its activities are filled by the same ID.
    ''' </summary>
    Private Sub FillMe()
        Try
            Select Case InfoPass
                Case "new"
                    ' Switched first, so a later FillMe loads instead of adding again.
                    InfoPass = "selected"
                    btnAddTng.PerformClick()
                Case Else
                    TrainingTableAdapter.FillByTngID(Me.WELDEFENDataSet.training, myGuid)
                    TrainingBindingSource_PositionChanged(Nothing, Nothing)
            End Select
            TrainingactsTableAdapter.FillByTngID(Me.WELDEFENDataSet.trainingacts, myGuid)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddTng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTng.Click
        Try
            newTrainingRecord()
            FirstSave = True
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' In demo mode (AgyInfo(7) is "STUDENT" or "NO") no record is added once recCount reaches 20.
    ''' </summary>
    Private Sub newTrainingRecord()
        Try
            If AgyInfo(7) = "STUDENT" Or AgyInfo(7) = "NO" Then
                If recCount >= 20 Then
                    MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If
            addCurrentRow(TrainingBindingSource)
            TabControl1.SelectedTab = TabPage1
            myGuid = System.Guid.NewGuid.ToString()
            TNG_IDTextBox.Text = myGuid
            TNG_DateTextBox.Text = Format(Date.Now, "Short Date")
            TNG_HandlerTextBox.Text = AgyInfo(3)
            TNG_K9TextBox.Text = AgyInfo(5)
            RbOnduty.Checked = True
            TNG_DutyStatTextBox.Text = "1"
            TNG_StartMilesTextBox.Text = "0"
            TNG_EndMilesTextBox.Text = "0"
            TNG_AgyNumberTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current training record when the signed-in user is its handler, the handler is
    ''' blank, AgyInfo(4) is "3" or the record is on its first save, and its required fields pass.
    ''' TngActs saves through this button as well.
    ''' </summary>
    Private Sub TrainingBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingBindingNavigatorSaveItem.Click
        Try
            If AgyInfo(3) = TNG_HandlerTextBox.Text _
                Or TNG_HandlerTextBox.Text = "" _
                Or AgyInfo(4) = "3" _
                Or FirstSave = True Then
                If TrainingBindingSource.Count >= 1 Then
                    ValidateTng()
                    If errLevel = 0 Then
                        writeBoundValues(Me.TrainingBindingSource)
                        ' writeBoundValues passes over a box without a caption.
                        Me.TNG_ClassToResumeCheckBox.DataBindings("CheckState").WriteValue()
                        ' Act Present is kept on the row itself: its box is hidden.
                        CType(Me.TrainingBindingSource.Current, DataRowView)("TNG_ActPresent") = Me.TrainingactsBindingSource.Count >= 1
                        ' Validate and EndEdit push the pending cell edit into the row. Without them, Update
                        ' would not write the edit still open in the grid.
                        Me.Validate()
                        Me.TrainingBindingSource.EndEdit()
                        ' Update writes only the rows changed in the training table, and only through
                        ' TrainingTableAdapter.
                        Me.TrainingTableAdapter.Update(Me.WELDEFENDataSet.training)
                        setRecCount()
                        FirstSave = False
                    End If
                End If
            Else
                K9Main.lblStatus.Text = "Save action cancelled. User not authorized."
                MessageBox.Show("The save action was cancelled. You must have 'Level 3' user rights to save data to another user's profile", "CYDERIA 2006", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            errLevel = 1
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' The fields marked * on the form must be filled and the date must read as a date. errLevel
    ''' becomes 1 on any failure and the tab of the failing field is shown.
    ''' </summary>
    Private Sub ValidateTng()
        errLevel = 0
        checkField(TNG_Weather2TextBox.Text <> "", TNG_Weather2TextBox, "Weather condition #2 field cannot be blank!", TabPage6)
        checkField(TNG_Weather1TextBox.Text <> "", TNG_Weather1TextBox, "Weather condition #1 field cannot be blank!", TabPage6)
        checkField(TNG_DistrictTextBox.Text <> "", TNG_DistrictTextBox, "District field cannot be blank!", TabPage1)
        checkField(TNG_K9TextBox.Text <> "", TNG_K9TextBox, "K-9 field cannot be blank!", TabPage1)
        checkField(TNG_HandlerTextBox.Text <> "", TNG_HandlerTextBox, "Handler field cannot be blank!", TabPage1)
        checkField(TNG_TypeTextBox.Text <> "", TNG_TypeTextBox, "Training Type field cannot be blank!", TabPage1)
        checkField(IsDate(TNG_DateTextBox.Text), TNG_DateTextBox, "Please enter a date like '09-12-07' or select a date using the calandar button!", TabPage1)
        If errLevel > 0 Then
            K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
            K9Main.lblStatus.ForeColor = Color.Red
        Else
            K9Main.lblStatus.Text = "Validation successful."
            K9Main.lblStatus.ForeColor = Color.Blue
        End If
    End Sub

    Private Sub checkField(ByVal fieldOk As Boolean, ByVal box As Control, ByVal errText As String, ByVal page As TabPage)
        If fieldOk Then
            ErrorProvider1.SetError(box, "")
        Else
            ErrorProvider1.SetError(box, errText)
            errLevel = 1
            TabControl1.SelectedTab = page
        End If
    End Sub

    ''' <summary>
    ''' Counts every row in training (the DEMO limit's count).
    ''' </summary>
    Private Sub setRecCount()
        Try
            connectToDB()
            Dim recCountCMD As New OleDbCommand("SELECT COUNT(*) from training", K9Connection)
            recCount = recCountCMD.ExecuteScalar()
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current record and its activity records, for its handler, a blank handler or a
    ''' supervisor (AgyInfo(4) "3").
    ''' </summary>
    Private Sub btnDeleteTng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteTng.Click
        Try
            If AgyInfo(3) = TNG_HandlerTextBox.Text Or TNG_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                Dim varResponse As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If varResponse = DialogResult.Yes Then
                    deleteCurrent()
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

    Private Sub deleteCurrent()
        Dim tngRow As WELDEFENDataSet.trainingRow = CType(CType(TrainingBindingSource.Current, DataRowView).Row, WELDEFENDataSet.trainingRow)
        For Each actRow As WELDEFENDataSet.trainingactsRow In tngRow.GettrainingactsRows()
            actRow.Delete()
        Next
        TrainingactsTableAdapter.Update(Me.WELDEFENDataSet.trainingacts)
        TrainingBindingSource.RemoveCurrent()
        TrainingTableAdapter.Update(Me.WELDEFENDataSet.training)
        errLevel = 0
        setRecCount()
    End Sub

    ''' <summary>
    ''' Offers to delete the current record when reference number, type and location are all blank.
    ''' </summary>
    Private Sub checkForBlank()
        Try
            If TrainingBindingSource.Count >= 1 And TNG_IDTextBox.Text <> "" Then
                If TNG_AgyNumberTextBox.Text = "" And TNG_TypeTextBox.Text = "" And cboLocation.Text = "" Then
                    Dim okToDelete As DialogResult
                    okToDelete = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    If okToDelete = System.Windows.Forms.DialogResult.Yes Then
                        deleteCurrent()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves and goes back to the training list; failed checks keep the form open.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            checkForBlank()
            TrainingBindingNavigatorSaveItem.PerformClick()
            InfoPass = Nothing
            If errLevel = 0 Then
                K9Main.lblStatus.Text = "K-9 Training reports list."
                Dim tForm As New Training
                tForm.MdiParent = K9Main
                tForm.WindowState = FormWindowState.Maximized
                tForm.Show()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
