Namespace Global.RunClinicalRuleValidation
    ''' <summary>
    ''' Clinical rule checks run by frmClinRuleValidation (global: that file has Imports RunClinicalRuleValidation).
    ''' Each takes the connection string, the batch descriptor ("" = all) and a number the callers pass as 0.
    ''' </summary>
    Public Class ClinValidation_General
        Public Shared Sub ClinRuleTest_Age(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_MustHaveToothNo(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_CheckQtyUnits(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_CheckMaxInHistory(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_ExclusionTypes(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_CheckForValidTeeth(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_MustBeWith(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_NotTogetherInClaim(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_NotTogether_WithTrailingPeriod(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub ClinRuleTest_NotTogether_WithOUTTrailingPeriod(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer)
        End Sub
        Public Shared Sub NewLabTest(ByVal conString As String, ByVal xDescriptor As String, ByVal xID As Integer, ByVal xID2 As Integer, ByVal x1 As Object, ByVal x2 As Object)
        End Sub
    End Class
End Namespace
