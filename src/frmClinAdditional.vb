''' <summary>
''' Form that loads every additional-info row, shows only those matching xCurrentTariff and a type
''' chosen by the form's Tag, and writes edits back on OK.
''' </summary>
Public Class frmClinAdditional

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Saves every changed row in the table, including rows the filter hides, with the row
        ' being edited.
        Me.Validate()
        Me.TblClinRuleAddInfoBindingSource.EndEdit()
        TblClinRuleAddInfoTableAdapter1.Update(DsClinRules.tblClinRuleAddInfo)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is sent to the database here, so edits stay unsaved.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmClinAdditional_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblClinRuleAddInfoTableAdapter1.Fill(Me.DsClinRules.tblClinRuleAddInfo)

        ' Any other Tag leaves the filter unset, so every loaded row shows.
        If Me.Tag = "TextBox23" Then
            ' With xCurrentTariff 12 this gives "fk_ClinRuleID = 12 AND tType = 'Lab Codes'". The
            ' value goes in unquoted.
            Me.TblClinRuleAddInfoBindingSource.Filter = "fk_ClinRuleID = " & xCurrentTariff & " AND tType = 'Lab Codes'"
        ElseIf Me.Tag = "TextBox24" Then
            Me.TblClinRuleAddInfoBindingSource.Filter = "fk_ClinRuleID = " & xCurrentTariff & " AND tType = 'Lab Add'"
        End If

    End Sub


End Class
