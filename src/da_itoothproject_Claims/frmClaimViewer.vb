Namespace da_itoothproject_Claims
    Public Class frmClaimViewer
    End Class
End Namespace
