Partial Class frmMember

    ''' <summary>
    ''' Fills the claims tab for the member: the warehouse claims when CheckBox2 is ticked,
    ''' otherwise the member's own claims. Duplicate hiding stays while CheckBox1 is ticked.
    ''' </summary>
    Private Sub TabPage5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        If CheckBox2.Checked Then
            Warehouse_MemberDetailsTableAdapter1.Fill(DsClaims.Warehouse_MemberDetails, TMemNumberTextBox.Text)
            MyClaimHeaderDtlsBindingSource.DataSource = DsClaims.Warehouse_MemberDetails
        Else
            My_ClaimHeaderDtlsTableAdapter1.Fill(DsClaims.My_ClaimHeaderDtls, TMemNumberTextBox.Text)
            MyClaimHeaderDtlsBindingSource.DataSource = DsClaims
            MyClaimHeaderDtlsBindingSource.DataMember = "My_ClaimHeaderDtls"
        End If
        If CheckBox1.Checked Then MyClaimHeaderDtlsBindingSource.Filter = "bErr is null"
        xDrawLine = 0
        Cursor = Cursors.Default
    End Sub

End Class
