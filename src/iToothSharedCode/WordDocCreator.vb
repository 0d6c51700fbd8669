Namespace iToothSharedCode
    Public Class WordDocCreator
        Public Shared Sub CreateOrthoProviderLetter(ByVal HCP As ArrayList, ByVal Ortho As ArrayList, ByVal HCPCopy As ArrayList, ByVal MemberCopy As ArrayList,
                                                    ByVal fileName As String, ByVal templateFolder As String, ByVal outputFolder As String)
        End Sub
    End Class
End Namespace
