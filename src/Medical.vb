' Declares the controls and private state of a Windows form whose menu items are named for four
' record filters, all, by handler, by K9 and by type, each scoped to all records, this month, a
' selected month or a selected year, with export, synch, photo and reminder commands beside them.
' Because the fields are WithEvents, any handler declared with a Handles clause on one of them is
' attached or detached whenever that field is assigned. The constructor builds every control
' through InitializeComponent, and Dispose releases the component container before the base form
' is disposed.
Imports System.io
Imports Microsoft.Office.Interop
Imports Microsoft.Reporting.WinForms
<Serializable()> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Medical
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields stay Nothing until InitializeComponent assigns them, so no code may touch a
    ''' control before the constructor has finished that call.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuChangeFilter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMedShowAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedAllRecs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMedByHandler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMedByK9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMedByType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedAllThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedAllSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedAllSelYr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedAllHandler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedHandlerThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedHandlerSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedHandlerSelYr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedK9All As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedK9AllThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedK9SelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedK9SelYr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedTypeAllRecords As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedTypeThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedTypeSelMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subMedTypeSelYear As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Both combo boxes are ToolStripComboBox items, so they live inside the menu strip rather than
    ''' on the form surface.
    ''' </summary>
    Friend WithEvents cboSecondList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cboSelList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnSynchHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportNewRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VetID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSetReminder As System.Windows.Forms.Button
    Friend WithEvents ExportNewRecordsToOracleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAndOverwriteAllToOracleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPhotos As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These private fields hold filter, date and export state that persists between user actions
    ''' for the lifetime of one form instance.
    ''' </summary>
    Private DateRem As DateTime
    Private FilterType As String
    Private exportMessage As String
    Private CalSender As String
    Private errLevel As Integer = 0
    ''' <summary>
    ''' Assigning Nothing to a DateTime gives DateTime.MinValue, not a null, so a "no date yet" test
    ''' must compare against that value.
    ''' </summary>
    Private myDate As DateTime = Nothing
    ''' <summary>
    ''' Typed as Double despite holding a month; comparing it with an Integer month widens the
    ''' Integer, so 3 and 3.0 match.
    ''' </summary>
    Private intMonthNum As Double   ' ***  Month selected from list
    Private intYearNum As Double    '  ***Year selected from list
    ''' <summary>
    ''' Starts False, so an empty selection list counts as absent only after this flag is explicitly
    ''' set.
    ''' </summary>
    Private noSelList As Boolean = False      ' ***indicates when an empty list (no months/years) is present when filtering for reports

    ''' <summary>
    ''' InitializeComponent has to run first here, because until it does every WithEvents control
    ''' field is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when no component was ever added to it, and it is disposed
        ' only on the disposing path, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, whatever the branch above did, so the base form still releases its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class  ' *************************************************************ends 'Medical' partial class
