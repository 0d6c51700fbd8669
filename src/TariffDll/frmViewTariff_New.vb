Namespace TariffDll
    ''' <summary>
    ''' Finds a tariff's periods by code, narrowed to a discipline when one is given, and saves
    ''' what is edited in the grid.
    ''' </summary>
    Public Class frmViewTariff_New

        Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
            Me.TblTariffTableAdapter.FillByDistinctTariff(Me.DsTariffAdd.tblTariff, txtTariffCode.Text)
            Me.TblTariffBindingSource.Filter = If(txtDicipline.Text = "", Nothing, "FK_id_Dicipline = '" & txtDicipline.Text.Replace("'", "''") & "'")
        End Sub

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            Me.Validate()
            Me.TblTariffBindingSource.EndEdit()
            Me.TblTariffTableAdapter.Update(Me.DsTariffAdd.tblTariff)
            MsgBox("Tariffs saved")
        End Sub
    End Class
End Namespace
