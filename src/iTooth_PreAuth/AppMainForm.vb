Namespace iTooth_PreAuth
    Public Class AppMainForm
    End Class
End Namespace
