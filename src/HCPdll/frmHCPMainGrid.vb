Namespace Global.HCPdll
    Public Class frmHCPMainGrid
    End Class
End Namespace
