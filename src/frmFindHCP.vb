''' <summary>
''' Shows the lstLookupHCP table in DsClaims, filled on load, and on OK copies the current grid row
''' into xHCPNo, xHCPDesc and xHCPID before closing with an OK result; Cancel closes without setting
''' them.
''' </summary>
Public Class frmFindHCP
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim row As DataGridViewRow = DataGridView1.CurrentRow
        ' With no current row, OK does nothing and the dialog stays open.
        If row Is Nothing Then Exit Sub

        xHCPNo = row.Cells(5).Value
        ' Joins cells 0, 2 and 1 in that order, so cells "A", "B", "C" give "A, C, B".
        xHCPDesc = row.Cells(0).Value.ToString & ", " & row.Cells(2).Value.ToString & ", " & row.Cells(1).Value.ToString()
        xHCPID = row.Cells(3).Value

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmFindHCP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LstLookupHCPTableAdapter1.Fill(Me.DsClaims.lstLookupHCP)
    End Sub
End Class
