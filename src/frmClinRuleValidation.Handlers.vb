Partial Class frmClinRuleValidation
    ''' <summary>
    ''' Closing the form is all this button does; nothing is saved here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
