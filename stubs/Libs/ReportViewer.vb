' Stands in for Microsoft.Reporting.WinForms.ReportViewer: no renderer; RefreshReport shows each local data source's rows in a grid, or which server report it would show.
Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New(name As String, value As Object)
            Me.Name = name : Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property DisplayName As String
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class ServerReport
        Public Property DisplayName As String
        Public Property ReportPath As String
        Public Property ReportServerUrl As Uri
    End Class

    Public Class ReportViewer
        Inherits UserControl
        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport

        Public Sub RefreshReport()
            Controls.Clear()
            Dim head As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
            If ProcessingMode = ProcessingMode.Remote Then
                head.Text = String.Format("Report {0} at {1}", ServerReport.ReportPath, ServerReport.ReportServerUrl)
            Else
                ' The report definition at ReportPath is never opened, so its layout, expressions
                ' and parameters have no effect. Each data source simply gets its own tab.
                head.Text = If(LocalReport.DisplayName, LocalReport.ReportPath)
                Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
                For Each ds In LocalReport.DataSources
                    Dim page As New TabPage(ds.Name)
                    page.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = ds.Value})
                    tabs.TabPages.Add(page)
                Next
                Controls.Add(tabs)
            End If
            Controls.Add(head)
        End Sub
    End Class

End Namespace
