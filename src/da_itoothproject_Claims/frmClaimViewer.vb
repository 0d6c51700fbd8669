Namespace da_itoothproject_Claims
    ''' <summary>
    ''' The claim screen read-only, with the claim's errors. Tag = a claim's tblClaimHeader.id before
    ''' Show opens that claim (frmMember's claims grid); without it, the claim selector picks one.
    ''' </summary>
    Public Class frmClaimViewer
        Protected Overrides ReadOnly Property Mode As String
            Get
                Return "View"
            End Get
        End Property
    End Class
End Namespace
