Namespace da_itoothproject_Claims
    Public Class frmAddModifier
    End Class
End Namespace
