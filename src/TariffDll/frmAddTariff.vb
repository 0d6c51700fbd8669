Namespace TariffDll
    ''' <summary>
    ''' Adds a tariff, or copies a period of one (Find, select, "Copy selected") to a new period
    ''' with new amounts. A copy keeps the source's flags and rule keys; a new tariff gets empty
    ''' flags and rule keys 0, so the rates import can copy it later.
    ''' </summary>
    Public Class frmAddTariff
        Private xSource As DataRow

        Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
            Me.TblTariffTableAdapter.FillByDistinctTariff(Me.DsTariffAdd.tblTariff, txtTariffCode.Text)
            xSource = Nothing
        End Sub

        Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
            Dim f As New frmImportRates
            f.Show()
        End Sub

        Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
            Dim drv As DataRowView = Me.TblTariffBindingSource.Current
            If drv Is Nothing Then Exit Sub
            xSource = drv.Row
            txtDesc.Text = MNS(xSource("tTariffDesc"))
            txtDicipline.Text = MNS(xSource("FK_id_Dicipline"))
            txtUnits.Text = MNS(xSource("nTariffUnit"))
            txtFee.Text = MNS(xSource("tTariffFeeStructure"))
            txtPrice.Text = MNS(xSource("tTafiffPriceStructure"))
            txtNHRPL.Text = MNS(xSource("nTariffNHRPLAmt"))
            txtSADA.Text = MNS(xSource("nSADAAmt"))
            txtCOIID.Text = MNS(xSource("nCOIIDamt"))
            txtNVA.Text = MNS(xSource("nNVAamt"))
            ' The new period starts the day after the copied one ends and runs a year.
            If Not IsDBNull(xSource("dInActiveDate")) Then dtpActive.Value = CDate(xSource("dInActiveDate")).AddDays(1)
            dtpInActive.Value = dtpActive.Value.AddYears(1).AddDays(-1)
        End Sub

        Private Function Src(ByVal xCol As String, ByVal xDefault As Object) As Object
            If xSource Is Nothing OrElse IsDBNull(xSource(xCol)) Then Return xDefault
            Return xSource(xCol)
        End Function

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            If txtTariffCode.Text = "" Then
                MsgBox("Enter the tariff code")
                Exit Sub
            End If
            Me.TblTariffTableAdapter.Insert(txtTariffCode.Text, txtDesc.Text, CDec(Val(txtUnits.Text)), dtpActive.Value.Date, dtpInActive.Value.Date, txtFee.Text, txtPrice.Text, _
                txtDicipline.Text, CDec(Val(txtNHRPL.Text)), CDec(Val(txtSADA.Text)), CDec(Val(txtCOIID.Text)), CDec(Val(txtNVA.Text)), Src("fUnits", ""), Src("fMod", ""), _
                Src("fHosp", ""), Src("fTooth", ""), Src("fGender", ""), Src("fAge", ""), Src("fPay", ""), Src("fSensitive", ""), Src("fCharge", ""), Src("fk_id_rule", 0), _
                Src("fk_itteration", 0), Src("fk_id_Drule", 0), Src("fk_Ditteration", 0), Src("fk_id_Hrule", 0), Src("fk_Hitteration", 0), Src("fMeds", ""))
            MsgBox("Tariff " & txtTariffCode.Text & " added for " & dtpActive.Value.ToShortDateString & " to " & dtpInActive.Value.ToShortDateString)
            btnFind_Click(sender, e)
        End Sub
    End Class
End Namespace
