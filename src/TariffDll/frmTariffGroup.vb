Namespace TariffDll
    Public Class frmTariffGroup
    End Class
End Namespace
