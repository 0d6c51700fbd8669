Namespace da_itoothproject_Claims
    ''' <summary>The claim screen in edit mode: a claim chosen in the claim selector, its changes saved.</summary>
    Public Class frmClaimEdit
        Protected Overrides ReadOnly Property Mode As String
            Get
                Return "Edit"
            End Get
        End Property
    End Class
End Namespace
