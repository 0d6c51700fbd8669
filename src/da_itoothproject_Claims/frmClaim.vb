Namespace da_itoothproject_Claims
    Public Class frmClaim
    End Class
End Namespace
