Public Class frmUpload
End Class
