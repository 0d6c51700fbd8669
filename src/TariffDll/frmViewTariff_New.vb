Namespace TariffDll
    Public Class frmViewTariff_New
    End Class
End Namespace
