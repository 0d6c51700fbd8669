Public Class frmNotes
End Class
