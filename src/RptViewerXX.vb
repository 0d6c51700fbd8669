Imports System
Imports Microsoft.Win32
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
''' <summary>
''' Form hosting a ReportViewer whose report paths are set in the designer.
''' </summary>
Public Class rptViewerXX

    Private Sub rptViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
