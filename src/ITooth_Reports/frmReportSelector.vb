Namespace ITooth_Reports
    Public Class frmReportSelector
    End Class
End Namespace
