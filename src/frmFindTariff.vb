''' <summary>
''' Shows a list of distinct tariffs, filled once on load; OK copies the current row's first cell
''' into xTariffCode and closes with OK, while Cancel closes without changing xTariffCode.
''' </summary>
Public Class frmFindTariff

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim rw As DataGridViewRow = Me.DataGridView1.CurrentRow
        ' With no current row, OK does nothing: the dialog stays open and DialogResult stays
        ' unset.
        If rw Is Nothing Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        xTariffCode = CStr(rw.Cells(0).Value)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmFindMember_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LstDistinctTariffTableAdapter.Fill(Me.DsClaims.lstDistinctTariff)
    End Sub
End Class
