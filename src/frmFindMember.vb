''' <summary>
''' Dialog that loads the member rows for the scheme in xMem_SchemeID and, on OK, hands the first
''' cell of the selected row back through xMemberID with an OK result.
''' </summary>
Public Class frmFindMember

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim x As DataGridViewRow
        x = DataGridView1.CurrentRow
        ' With no current row, OK does nothing and the dialog stays open.
        If x Is Nothing Then Exit Sub
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        xMemberID = CStr(x.Cells(0).Value())
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmFindMember_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblMemSchemeTableAdapter.FillWithScheme(Me.DsMember.tblMemScheme, xMem_SchemeID)

    End Sub
End Class
