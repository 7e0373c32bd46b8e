' Declares part of the Training form: designer-managed grid columns, a report viewer, menu items,
' a link label and a BindingSource paired with USEMainTableAdapter, plus a few form-level state
' fields and disposal of the designer's component container.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDB
Imports System
Imports System.Drawing.Printing
Imports JRO
Imports Oracle.DataAccess.Client

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Training
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TNGIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNG_IsNew As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TNG_Stamp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportViewer9 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TrainingCompensationSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USEMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents USEMainTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.USEMainTableAdapter
    Friend WithEvents DuplicateThisRecordToMultipleHanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

    Dim exportMessage As String
    ''' <summary>
    ''' Assigning Nothing to a Date gives the Date default value, not a null reference.
    ''' </summary>
    Dim myDate As Date = Nothing
    ''' <summary>
    ''' Both fields are Double and start at zero until assigned.
    ''' </summary>
    Dim intMonthNum, intYearNum As Double
    Dim reportOpen As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose call, not from finalization, and
        ' only if the container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released.
        MyBase.Dispose(disposing)
    End Sub
End Class
