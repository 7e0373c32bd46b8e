Imports System.Data.OleDb
Imports Microsoft.Office.Interop 'this is to use Microsoft.office.interop
Imports Microsoft.Office.Interop.Word 'this is to use Microsoft.office.interop
Imports Oracle.DataAccess.Client 'gives access to Oracle data
Imports System.Data.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Expenses
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Class-level Dim fields are Private and belong to each Expenses instance, so errLevel starts
    ''' at 0 every time a new form is built.
    ''' </summary>
    Dim errLevel As Integer = 0
    ''' <summary>
    ''' DateTime fields hold DateTime.MinValue until assigned, so a date read before it is set comes
    ''' back as that minimum, not today.
    ''' </summary>
    Dim DateRem As System.DateTime
    Dim myDate As System.DateTime
    ''' <summary>
    ''' These are 0 until set, and 0 is not a real month, so read them only after they have been
    ''' filled.
    ''' </summary>
    Dim intMonthNum As Double
    Dim intYearNum As Double
    Dim FilterType As String 'global used to determine how to filter the expense list
    ''' <summary>
    ''' These strings are Nothing until assigned. Comparing with = treats Nothing as an empty
    ''' string, but calling a member such as Length on them first throws.
    ''' </summary>
    Dim exportMessage As String
    Dim CalSender As String

    ''' <summary>
    ''' InitializeComponent creates every control declared above. Until it runs, all these
    ''' WithEvents fields are Nothing, so nothing may touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only release the designer's component container on an explicit Dispose. On the finalizer
        ' path (disposing False), other managed objects may already be finalized. The field stays
        ' Nothing when the designer added nothing that needs the container, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must still run on both paths, or the form's own resources are never
        ' released.
        MyBase.Dispose(disposing)
    End Sub
End Class
