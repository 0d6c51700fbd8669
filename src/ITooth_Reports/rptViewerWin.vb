Namespace ITooth_Reports
    Public Class rptViewerWin
    End Class
End Namespace
