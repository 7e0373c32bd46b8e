<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TngForm
    Inherits System.Windows.Forms.Form

    Dim CalSender As String 'USED FOR DETECTS WHICH TIME BOX IS MODIFIED BY CAL
    Dim TimeChange As String 'USED TO DECT THE AUTO CAL TIME CHANGE
    Dim errLevel As Integer = 0 'USED FOR CHECKING REQUIRED FIELDS

    Dim noSelList As Boolean = False 'USED TO FLAG SELECTED WORDS POST SPELLCHECK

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

End Class
