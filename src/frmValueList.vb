Public Class frmValueList
End Class
