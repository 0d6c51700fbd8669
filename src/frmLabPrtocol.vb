''' <summary>
''' Loads the distinct tariff-code list and the full lab protocol table into the dataset, then
''' narrows the protocol grid to the tariff code selected in the distinct list. Edits are saved to
''' the database each time a grid row passes validation.
''' </summary>
Public Class frmLabPrtocol

    Private Sub frmLabPrtocol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LstDistinctLabProtocolTableAdapter.Fill(Me.DsLabProtcol.lstDistinctLabProtocol)
        Me.taLab.Fill(Me.DsLabProtcol.tblLabProtocol)


    End Sub

    Private Sub bs_LabDistinct_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs_LabDistinct.CurrentChanged

        Dim drv As DataRowView
        Dim dr As dsLabProtcol.lstDistinctLabProtocolRow
        Dim strTariffcode As String

        drv = bs_LabDistinct.Current
        ' Current is Nothing when the distinct list has no rows, so there is nothing to filter on.
        If drv Is Nothing Then Return
        dr = drv.Row
        strTariffcode = dr.tTariffCode
        ' Single quotes are doubled so the filter expression stays valid, e.g. O'B becomes 'O''B'.
        Me.bs_LabProtocol.Filter = "tTariffCode = '" & strTariffcode.Replace("'", "''") & "'"

    End Sub

    Private Sub DataGridView2_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView2.RowValidating


    End Sub

    Private Sub DataGridView2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.Validated


    End Sub

    Private Sub DataGridView2_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowValidated

        Try
            ' Update sends every pending change in tblLabProtocol, not only the validated row.
            Me.taLab.Update(Me.DsLabProtcol.tblLabProtocol)
        Catch ex As Exception
            MsgBox("Ooops - An error occurred with the following text " & ex.Message.ToUpper)
        End Try

    End Sub
End Class
