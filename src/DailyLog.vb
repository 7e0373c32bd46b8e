' Partial declaration of a Windows Forms window with designer-declared controls, some private
' state fields, and a constructor that builds the controls. Dispose releases the designer's
' component container before handing off to the base form.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DailyLog
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Log_LocationTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents AllUsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentUserToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPreview As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DailyLogReport1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DailyLogReport2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CaseRelatedReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lnkLower As System.Windows.Forms.LinkLabel
    Friend WithEvents AllByReferenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HidePanel As System.Windows.Forms.Panel

    Private CalSender As String
    Private TimeChange As String
    Private DateRem As Date
    Private errLevel As Integer = 0
    Private FilterType As String
    Private exportMessage As String
    Private reportOpen As Boolean = False

    ''' <summary>
    ''' Every WithEvents control field is Nothing until InitializeComponent runs, so nothing may
    ''' touch the controls before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer, and
        ' only if a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs on every path, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub
End Class
