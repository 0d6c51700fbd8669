' Lists claim header rows in a grid, loading the first 50 on open and all of them on request.
' Choosing a row stores its first-column value in ClaimVariables.xClaimID and closes the dialog
' with OK. Cancel closes it without touching that value.
Imports System.Data.SqlClient
Imports RenvaTro.DB
Imports RenvaTro.G
Imports Hcp3
Public Class frmFind

    Private Sub Select_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Select_Button.Click
        Dim CurrentRow As DataGridViewRow = DataGridView1.CurrentRow
        ' With no current row the dialog stays open and the stored claim ID is left unchanged.
        If CurrentRow Is Nothing Then Exit Sub
        ' CInt throws if the first cell is null or not numeric.
        ClaimVariables.xClaimID = CInt(CurrentRow.Cells(0).Value)

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LstClaimHeaderDtlsTableAdapter1.Fill(DsClaims.lstClaimHeaderDtls)
        DataGridView1.Refresh()
        Label1.Text = "All Claim hearder records displayed"
    End Sub

    Private Sub frmFind_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Turned off before filling, so rows breaking dataset constraints load without raising
        ' errors.
        DsClaims.EnforceConstraints = False
        Me.LstClaimHeaderDtlsTableAdapter1.FillByTop50(DsClaims.lstClaimHeaderDtls)
        Label1.Text = "Only 50 header records displayed"
    End Sub
End Class
