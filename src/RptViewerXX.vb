Imports System
Imports Microsoft.Win32
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
''' <summary>
''' Form hosting a ReportViewer: shows the server report at the path in Tag on My.Settings.ReportServer.
''' </summary>
Public Class rptViewerXX

    Private Sub rptViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.ProcessingMode = ProcessingMode.Remote
        ReportViewer1.ServerReport.ReportServerUrl = New Uri(My.Settings.ReportServer)
        ReportViewer1.ServerReport.ReportPath = CStr(Me.Tag)
        ReportViewer1.RefreshReport()
    End Sub
End Class
