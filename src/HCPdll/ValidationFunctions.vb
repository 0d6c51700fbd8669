Namespace Global.HCPdll
    ''' <summary>
    ''' Field checks for the edit screens. Global because frmRuleMainGrid.EditAndDelete.vb reaches it through a
    ''' file-level Imports HCPdll.
    ''' </summary>
    Public Class ValidationFunctions
        Public Enum iValidation
            OK = 0
            MandatoryField = 1
            MandatoryCharacters = 2
        End Enum

        ''' <summary>OK for Y or N in either case (the callers store UCase); anything else, blank included, is MandatoryCharacters.</summary>
        Public Shared Function CheckYN(ByVal value As String) As iValidation
            If UCase(value) = "Y" OrElse UCase(value) = "N" Then Return iValidation.OK
            Return iValidation.MandatoryCharacters
        End Function

        ''' <summary>MandatoryField (non-zero) when the value is blank, otherwise OK (0).</summary>
        Public Shared Function MandatoryField(ByVal value As String) As Integer
            If String.IsNullOrWhiteSpace(value) Then Return iValidation.MandatoryField
            Return iValidation.OK
        End Function
    End Class
End Namespace
