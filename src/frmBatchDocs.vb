Public Class frmBatchDocs
End Class
