Namespace TariffDll
    ''' <summary>
    ''' Tariff groups are the fee structure / price structure pairs on tblTariff's rows (what a claim
    ''' header's tTariffStructure / tPriceStructure pick). Lists the groups and their tariffs, and
    ''' moves a whole group (rename or merge) or the selected tariffs to the pair typed above.
    ''' </summary>
    Public Class frmTariffGroup
        Private Const xKey As String = "ISNULL(tTariffFeeStructure, '') = @f AND ISNULL(tTafiffPriceStructure, '') = @p"

        ''' <summary>
        ''' Opens the command's connection only for this one statement and closes it afterwards.
        ''' </summary>
        Private Sub Exec(ByVal c As SqlClient.SqlCommand)
            c.Connection.Open()
            c.ExecuteNonQuery()
            c.Connection.Close()
        End Sub

        Private Sub FillGroups()
            Dim t As New DataTable
            ' Returns one row per distinct pair, with nTariffs counting its tariff rows, ordered
            ' by fee structure and then price structure.
            Call New SqlClient.SqlDataAdapter(Cmd("SELECT ISNULL(tTariffFeeStructure, '') AS tTariffFeeStructure, ISNULL(tTafiffPriceStructure, '') AS tTafiffPriceStructure, COUNT(*) AS nTariffs " & _
                "FROM tblTariff GROUP BY ISNULL(tTariffFeeStructure, ''), ISNULL(tTafiffPriceStructure, '') ORDER BY 1, 2")).Fill(t)
            Bind(dgvGroups, t)
        End Sub

        Private Sub frmTariffGroup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            FillGroups()
        End Sub

        Private Sub bsGroups_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsGroups.CurrentChanged
            Dim t As New DataTable
            ' When no group is selected, the tariff grid is given an empty table.
            If bsGroups.Current IsNot Nothing Then
                Call New SqlClient.SqlDataAdapter(Cmd("SELECT id, tTariffCode, tTariffDesc, FK_id_Dicipline, dActiveDate, dInActiveDate FROM tblTariff WHERE " & xKey & _
                    " ORDER BY tTariffCode, dActiveDate", "@f", bsGroups.Current("tTariffFeeStructure"), "@p", bsGroups.Current("tTafiffPriceStructure"))).Fill(t)
            End If
            dgvTariffs.DataSource = t
        End Sub

        Private Sub btnGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup.Click
            If bsGroups.Current Is Nothing Then Exit Sub
            ' Moves every tariff of the selected group to the pair typed above. If that pair
            ' already exists, the two groups merge into one; otherwise the group is renamed.
            Exec(Cmd("UPDATE tblTariff SET tTariffFeeStructure = @nf, tTafiffPriceStructure = @np WHERE " & xKey, "@nf", txtFee.Text, "@np", txtPrice.Text, _
                "@f", bsGroups.Current("tTariffFeeStructure"), "@p", bsGroups.Current("tTafiffPriceStructure")))
            FillGroups()
        End Sub

        Private Sub btnSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelected.Click
            ' Updates each selected tariff by its id, with one statement per row.
            For Each r As DataGridViewRow In dgvTariffs.SelectedRows
                Exec(Cmd("UPDATE tblTariff SET tTariffFeeStructure = @nf, tTafiffPriceStructure = @np WHERE id = @id", "@nf", txtFee.Text, "@np", txtPrice.Text, "@id", r.Cells("id").Value))
            Next
            ' Refills the group list so the counts show the move.
            FillGroups()
        End Sub
    End Class
End Namespace
