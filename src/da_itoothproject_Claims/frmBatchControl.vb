Namespace da_itoothproject_Claims
    Public Class frmBatchControl
    End Class
End Namespace
