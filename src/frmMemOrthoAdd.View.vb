Partial Class frmMemOrthoAdd

    ''' <summary>
    ''' Shows an orthodontic record (a tblMemOrthodontics row) in view mode, its fields locked until
    ''' Edit; the member window's ortho grid and the ortho/auth batch viewer open records this way.
    ''' </summary>
    Public Shared Sub ShowRecord(ByVal r As DataRow, ByVal pracNo As String)
        ' xOrthoID takes the record's id before the form is created.
        xOrthoID = CInt(r("id"))
        ' Using disposes the form once ShowDialog returns, since a form shown modally is not
        ' disposed when it closes.
        Using f As New frmMemOrthoAdd
            f.Text = "View orthodontist claim information"
            f.TextBox2.Text = MNS(r("FK_DependantID")) : f.tb_DependantID.Text = f.TextBox2.Text
            f.TextBox15.Text = MNS(r("id")) : f.tb_OrthoID.Text = f.TextBox15.Text
            ' The practice number comes from the caller, not from the row.
            f.TextBox3.Text = pracNo
            f.TextBox4.Text = MNS(r("tAuth")) : f.TextBox5.Text = MNS(r("tTariffCode"))
            f.TextBox7.Text = MNS(r("nNoOfInstalements")) : f.TextBox8.Text = MNS(r("mAmount")) : f.TextBox9.Text = MNS(r("mDeposit"))
            f.TextBox10.Text = MNS(r("mInstalment")) : f.TextBox11.Text = MNS(r("mQuoteNoOfInstallments"))
            f.TextBox12.Text = MNS(r("mQuoteAmt")) : f.TextBox13.Text = MNS(r("mQuoteDep")) : f.TextBox14.Text = MNS(r("mQuoteInstalment"))
            f.TextBox18.Text = MNS(r("tPrevDeduct")) : f.tbStatus.Text = MNS(r("tStatus")) : f.tbStatusDate.Text = MNS(r("tStatusDate"))
            ' Null dates are skipped because assigning DBNull to Value would throw, so that picker
            ' keeps its default date.
            If Not IsDBNull(r("dDateFrom")) Then f.DateTimePicker1.Value = r("dDateFrom")
            If Not IsDBNull(r("dDateTo")) Then f.DateTimePicker2.Value = r("dDateTo")
            If Not IsDBNull(r("dQuoteDate")) Then f.DateTimePicker3.Value = r("dQuoteDate")
            RenvaTro_Class.SetAllReadOnly(f)
            ' The date pickers are locked through Enabled after the read-only call.
            f.DateTimePicker1.Enabled = False : f.DateTimePicker2.Enabled = False : f.DateTimePicker3.Enabled = False
            f.ToolStripButton1.Enabled = False : f.ToolStripButton5.Enabled = True
            ' ShowDialog blocks until the user closes the form, so the caller continues only after
            ' that.
            f.ShowDialog()
        End Using
    End Sub

End Class
