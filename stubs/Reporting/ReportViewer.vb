' Stands in for Microsoft.Reporting.WinForms (the ReportViewer control, its LocalReport and ReportDataSource),
' which is not available here. Reports are not rendered and no .rdlc is read: RefreshReport shows, for each data
' source handed to the LocalReport, its rows in a grid on a tab of its own, so the data a report job filled is seen.
Imports System.Collections
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly tabSources As New TabControl With {.Dock = DockStyle.Fill}

        Public Sub New()
            Me.Controls.Add(tabSources)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport

        ' Shows the rows of each data source as they are now.
        Public Sub RefreshReport()
            For Each page As TabPage In tabSources.TabPages
                page.Dispose()
            Next
            tabSources.TabPages.Clear()
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim rows As Object = source.Value
                If TypeOf rows Is IEnumerable AndAlso Not (TypeOf rows Is IList OrElse TypeOf rows Is IListSource) Then
                    Dim list As New ArrayList
                    For Each row As Object In CType(rows, IEnumerable)
                        list.Add(row)
                    Next
                    rows = list
                End If
                Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                   .AllowUserToDeleteRows = False, .DataSource = rows}
                Dim page As New TabPage(source.Name)
                page.Controls.Add(grid)
                tabSources.TabPages.Add(page)
            Next
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        ' Names the report layout; kept, since the layout itself is not rendered.
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ' A BindingSource, DataTable, DataView or other list of rows.
        Public Property Value As Object
    End Class

End Namespace
