Namespace da_itoothproject_Claims
    Public Class frmClaimEdit
    End Class
End Namespace
