' Stands in for Microsoft.Reporting.WinForms (the assembly Microsoft.ReportViewer.WinForms): only the
' members that the program's print forms call. It renders no RDLC: RefreshReport shows each data
' source's name and its rows as they stand in its BindingSource.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits Panel

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport

        Public Sub New()
            AutoScroll = True
        End Sub

        ' Rebuilds the view: one heading and one grid per data source, top to bottom.
        Public Sub RefreshReport()
            SuspendLayout()
            While Controls.Count > 0
                Controls(0).Dispose()
            End While
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim heading As New Label With {.Text = source.Name, .Dock = DockStyle.Top, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold)}
                Dim grid As New DataGridView With {.Dock = DockStyle.Top, .ReadOnly = True, .AllowUserToAddRows = False,
                    .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .BackgroundColor = SystemColors.Window, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
                Dim columns As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(source.Value)
                For Each column As PropertyDescriptor In columns
                    grid.Columns.Add(column.Name, column.DisplayName)
                Next
                For Each item As Object In ListBindingHelper.GetList(source.Value)
                    Dim values(columns.Count - 1) As Object
                    For i = 0 To columns.Count - 1
                        values(i) = columns(i).GetValue(item)
                    Next
                    grid.Rows.Add(values)
                Next
                grid.Height = grid.ColumnHeadersHeight + (grid.Rows.Count + 1) * grid.RowTemplate.Height
                Controls.Add(heading)
                heading.BringToFront()
                Controls.Add(grid)
                grid.BringToFront()
            Next
            ResumeLayout()
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        Public Property BearerToken As Object
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ' The program gives a BindingSource.
        Public Property Value As Object
    End Class

End Namespace
