Namespace da_itoothproject_Claims
    ''' <summary>
    ''' Registers batches (C claims, A authorisations, O ortho) with one line per claim number of
    ''' the range, lists them with their lines, and opens or closes the selected batch.
    ''' </summary>
    Public Class frmBatchControl

        Private Sub frmBatchControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            bsBatches.Sort = "id Desc"
            FillBatches()
            tbYear.Text = CStr(Today.Year)
            cbUse.SelectedIndex = 0
        End Sub

        ''' <summary>Refills the list and selects the named batch.</summary>
        Private Sub FillBatches(Optional ByVal batch As String = Nothing)
            TblBatchSummaryTableAdapter1.Fill(DsBatch11.tblBatchSummary)
            TblBatchDetailsTableAdapter1.Fill(DsBatch11.tblBatchDetails)
            If batch IsNot Nothing Then bsBatches.Position = bsBatches.Find("tBatchNo", batch)
            bsBatches_CurrentChanged(Nothing, Nothing)
        End Sub

        ''' <summary>The lines of the selected batch.</summary>
        Private Sub bsBatches_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsBatches.CurrentChanged
            bsLines.Filter = "FK_tblBatchSummary = " & If(bsBatches.Current Is Nothing, 0, CType(bsBatches.Current, DataRowView)("id"))
        End Sub

        ''' <summary>One more than the highest batch number of the chosen use.</summary>
        Private Function NextBatchNo() As Long
            Dim max As Long?
            Select Case cbUse.Text
                Case "C" : max = TblBatchSummaryTableAdapter2.GetMaxBatchNo
                Case "A" : max = TblBatchSummaryTableAdapter2.GetMaxBatchNo_Auth
                Case Else : max = CLng(RenvaTro_Class.MND(DsBatch11.tblBatchSummary.Compute("Max(nBatchNo)", "tBatchUse = 'O'")))
            End Select
            Return max.GetValueOrDefault + 1
        End Function

        Private Sub cbUse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbUse.SelectedIndexChanged
            tbBatchNo.Text = CStr(NextBatchNo())
        End Sub

        Private Sub btnRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRegister.Click
            If Not IsNumeric(tbStartClaim.Text) OrElse Not IsNumeric(tbEndClaim.Text) OrElse CLng(tbEndClaim.Text) < CLng(tbStartClaim.Text) Then
                MsgBox("Enter the first and last claim numbers of the batch", , "iTooth Messages")
                Exit Sub
            End If
            Dim no As Long = NextBatchNo()
            ' Claim batches keep a plain number: claim headers look their batch up as a number.
            Dim batch As String = If(cbUse.Text = "C", "", cbUse.Text) & no
            TblBatchSummaryTableAdapter1.Insert(tbType.Text, cbUse.Text, CLng(tbYear.Text), no, batch, tbStartClaim.Text, tbEndClaim.Text, Today, Today, Nothing, "Open", My.User.Name, Now, Nothing)
            Dim id As Long = TblBatchSummaryTableAdapter1.GetMaxID.Value
            For c As Long = CLng(tbStartClaim.Text) To CLng(tbEndClaim.Text)
                TblBatchDetailsTableAdapter1.Insert(id, batch, CStr(c), Nothing, Nothing, Nothing, Nothing, Nothing)
            Next
            FillBatches(batch)
            tbBatchNo.Text = CStr(NextBatchNo())
            MsgBox("Batch " & batch & " registered with claim numbers " & tbStartClaim.Text & " to " & tbEndClaim.Text, , "iTooth Messages")
        End Sub

        Private Sub SetStatus(ByVal status As String)
            If bsBatches.Current Is Nothing Then Exit Sub
            Dim batch As String = CStr(CType(bsBatches.Current, DataRowView)("tBatchNo"))
            TblBatchSummaryTableAdapter2.UpdateBatchStatus(If(status = "Closed", Now, New Date?), status, My.User.Name, Now, batch)
            FillBatches(batch)
        End Sub

        Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click
            SetStatus("Open")
        End Sub

        Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
            SetStatus("Closed")
        End Sub

        ''' <summary>Saves the member, dependant and practice typed on the lines (A and O batches).</summary>
        Private Sub btnSaveLines_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveLines.Click
            Validate()
            bsLines.EndEdit()
            TblBatchDetailsTableAdapter1.Update(DsBatch11.tblBatchDetails)
            MsgBox("Batch lines saved", , "iTooth Messages")
        End Sub
    End Class
End Namespace
