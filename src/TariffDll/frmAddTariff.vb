Namespace TariffDll
    Public Class frmAddTariff
    End Class
End Namespace
