Public Class frmMedAdd
End Class
