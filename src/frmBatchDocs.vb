Imports System.Data.SqlClient

''' <summary>
''' The letters of a batch: one per batch line that names a practice, made from the template in
''' strTemplateFolder into strProvLetters.
''' </summary>
Public Class frmBatchDocs

    ''' <summary>
    ''' Both tables are filled before the sort is set. The handler is then called directly, so the
    ''' lines grid is filtered to the current batch even if no CurrentChanged event fires. With "id
    ''' Desc" the current batch is the one with the highest id.
    ''' </summary>
    Private Sub frmBatchDocs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TblBatchSummaryTableAdapter1.Fill(DsBatch11.tblBatchSummary)
        TblBatchDetailsTableAdapter1.Fill(DsBatch11.tblBatchDetails)
        bsBatches.Sort = "id Desc"
        bsBatches_CurrentChanged(Nothing, Nothing)
    End Sub

    ''' <summary>The lines of the selected batch.</summary>
    Private Sub bsBatches_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsBatches.CurrentChanged
        ' For batch id 17 the filter is "FK_tblBatchSummary = 17". With no current batch it
        ' becomes "FK_tblBatchSummary = 0", which shows only lines with that key.
        bsLines.Filter = "FK_tblBatchSummary = " & If(bsBatches.Current Is Nothing, 0, CType(bsBatches.Current, DataRowView)("id"))
    End Sub

    Private Sub btnCreate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        If bsBatches.Current Is Nothing Then Exit Sub
        Dim batch As String = CStr(CType(bsBatches.Current, DataRowView)("tBatchNo"))
        ' Because of the inner join, a batch line whose nPracNo has no lstHCPAddress row gets no
        ' letter, and the count in the closing message leaves it out.
        Dim da As New SqlDataAdapter("SELECT d.tBatchNo, d.tClaimNo, d.tMemberNo, d.nDepID, d.nPracNo, d.tStatus, d.UsageRef, a.tTitle, a.NameofPractice, a.tPosAd1, a.tPosAd2, a.tPosAd3, a.tPosAd4, a.tPosCode, a.tPracticeName " &
                                     "FROM tblBatchDetails d INNER JOIN lstHCPAddress a ON a.nPracNo = d.nPracNo WHERE d.tBatchNo = @tBatchNo ORDER BY d.id", My.Settings.conRENVATRO)
        da.SelectCommand.Parameters.AddWithValue("@tBatchNo", batch)
        Dim t As New DataTable
        da.Fill(t)
        lbFiles.Items.Clear()
        For Each r As DataRow In t.Rows
            ' Each letter gets today's date under "Date", plus every selected column under its own
            ' name, with each value passed through MNS.
            Dim fields As New Dictionary(Of String, String) From {{"Date", Today.ToShortDateString}}
            For Each c As DataColumn In t.Columns
                fields(c.ColumnName) = MNS(r(c))
            Next
            ' For example, batch "B12", claim "C5" and practice 301 give "B_B12_C5_301.docx", so
            ' two lines with the same claim and practice in one batch get the same name.
            Dim name As String = "B_" & batch & "_" & MNS(r("tClaimNo")) & "_" & MNS(r("nPracNo")) & ".docx"
            iToothSharedCode.WordDocCreator.CreateBatchLetter(fields, name, My.Settings.strTemplateFolder, My.Settings.strProvLetters)
            ' The listed path joins the folder setting and the name with no separator, so it is
            ' only correct when strProvLetters ends with one.
            lbFiles.Items.Add(My.Settings.strProvLetters & name)
        Next
        MsgBox(t.Rows.Count & " letters for batch " & batch & " saved in " & My.Settings.strProvLetters, , "iTooth Messages")
    End Sub
End Class
