' Declares the designer-managed half of a data-entry form: its controls, binding sources and typed
' table adapters, plus a few private fields that hold form state. The constructor builds all
' controls through InitializeComponent and then changes one data binding, which only exists after
' that call. Dispose releases the designer's component container before the base form tears down
' its own controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UseForm
    Inherits System.Windows.Forms.Form

    Dim CalSender As String 'USED FOR DETECTS WHICH TIME BOX IS MODIFIED BY CAL
    Dim TimeChange As String 'USED TO DECT THE AUTO CAL TIME CHANGE
    ''' <summary>
    ''' Being a Date, this holds Date.MinValue until code assigns it, so a check for "not yet set"
    ''' has to compare against that value, not Nothing.
    ''' </summary>
    Dim DateRem As Date 'CUTE LITTLE INFO VARIABLE TO REMIND FOR NEW USES
    ''' <summary>
    ''' Starts at zero each time a form instance is created, so a count or level kept here does not
    ''' carry over between openings of the form.
    ''' </summary>
    Dim errLevel As Integer = 0 'USED FOR CHECKING ARRESTS

    ''' <summary>
    ''' Defaults to False, meaning no post-spellcheck selection is flagged until code sets it.
    ''' </summary>
    Dim noSelList As Boolean = False 'USED TO FLAG SELECTED WORDS POST SPELLCHECK

    ''' <summary>
    ''' InitializeComponent must run first, because the binding on NumericUpDown2's Value property
    ''' is created there. Looking up DataBindings("Value") any earlier would find no binding, and
    ''' setting FormattingEnabled on it would fail.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Mono's Binding ignores the designer's formattingEnabled; without it a blank USE_NumArrests
        ' (DBNull) cannot be shown in the up-down box and the error escapes the form.
        NumericUpDown2.DataBindings("Value").FormattingEnabled = True
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Component cleanup runs only on an explicit Dispose (disposing is True), not from the
        ' finalizer. The Nothing check covers the case where the container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called in both branches, so the base Form always gets to release its handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls. Each field stays
    ''' Nothing until InitializeComponent creates it, so no control can be used before the
    ''' constructor's first call.
    ''' </summary>
    Friend WithEvents USE_DutyStatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents USE_TempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnSuspects As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents BbtnOk As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnDeleteSusp As System.Windows.Forms.Button
    Friend WithEvents btnAddAct As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnUOF As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents btnDeleteVeh As System.Windows.Forms.Button
    Friend WithEvents btnEditVehicle As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows validation icons next to bound controls when an error text is set for them.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents USE_ActPresentCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents USE_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USE_HandlerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USE_DistrictTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USE_ReqMethodTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each BindingSource carries one data set table to the controls bound to it. The typed
    ''' TableAdapters fill those tables from the database and write changes back.
    ''' </summary>
    Friend WithEvents USEMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents USEMainTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.USEMainTableAdapter
    Friend WithEvents USE_K9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents VehiclesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehiclesTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.vehiclesTableAdapter
    Friend WithEvents SuspectsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SuspectsTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.suspectsTableAdapter
    ''' <summary>
    ''' Both grids get their columns from the DataGridViewTextBoxColumn fields below. Those column
    ''' fields are declared separately so code can refer to a column directly instead of by index or
    ''' name.
    ''' </summary>
    Friend WithEvents SuspectsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VehiclesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declared as a ComboBox rather than a TextBox like the other USE_ fields, so the address can
    ''' be chosen from a list as well as typed.
    ''' </summary>
    Friend WithEvents cboUseAddress As System.Windows.Forms.ComboBox
End Class
