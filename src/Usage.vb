Imports Microsoft.Office.Interop

Imports Microsoft.Reporting.WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Usage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsageCompensationBreakdownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportViewer10 As Microsoft.Reporting.WinForms.ReportViewer

    ''' <summary>
    ''' A class-level Dim is Private. These values last as long as the form instance, so they carry
    ''' over from one menu action to the next until the form is disposed.
    ''' </summary>
    Dim exportMessage As String
    ''' <summary>
    ''' Assigning Nothing to a Date gives its default value, midnight on 1 January of year 1, not a
    ''' null. Any check for "no date set yet" must compare against that value, which is
    ''' Date.MinValue.
    ''' </summary>
    Dim myDate As Date = Nothing
    ''' <summary>
    ''' These are Double rather than an integer type, so arithmetic on them is floating point.
    ''' Convert explicitly wherever a whole month or year number is required.
    ''' </summary>
    Dim intMonthNum As Double
    Dim intYearNum As Double
    ''' <summary>
    ''' This starts False for each new form instance and is not shared between instances.
    ''' </summary>
    Private reportOpen As Boolean = False
    ''' <summary>
    ''' InitializeComponent must run before any other constructor code touches the controls. Every
    ''' WithEvents field above is Nothing until it assigns them.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and managed components must
        ' not be touched then. The Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base Form still releases its window handle and child
        ' controls when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
