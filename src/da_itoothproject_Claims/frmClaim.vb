Imports System.Data.SqlClient

Namespace da_itoothproject_Claims
    ''' <summary>
    ''' One claim, header and lines. Tag "Add" captures a claim against a claim number of an open
    ''' batch; otherwise (frmClaimEdit) it saves changes to a claim, and frmClaimViewer shows a claim
    ''' with its errors. A numeric Tag (or ClaimID) names the claim (tblClaimHeader.id) to open;
    ''' without one, the claim selector (frmFind) is shown.
    ''' </summary>
    Public Class frmClaim
        ''' <summary>
        ''' The tblClaimHeader id of the open claim; 0 means none is loaded. It is set from Tag, by
        ''' the caller, by LoadClaim, or by the insert in btnSave_Click.
        ''' </summary>
        Friend ClaimID As Long
        ''' <summary>
        ''' The line table bound to dgvLines. LoadLines replaces it on every load.
        ''' </summary>
        Friend Lines As DataTable
        ''' <summary>
        ''' Rebuilt together with Lines, and writes Lines back to tblClaimDetail.
        ''' </summary>
        Private daLines As SqlDataAdapter

        ''' <summary>
        ''' This class returns only Add or Edit, so the View branches below run only when a derived
        ''' form overrides this property.
        ''' </summary>
        Protected Overridable ReadOnly Property Mode As String
            Get
                Return If(CStr(Tag) = "Add", "Add", "Edit")
            End Get
        End Property

        Private Sub frmClaim_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Creates Lines and daLines before any claim is picked, so Add mode has a table to
            ' capture lines into.
            LoadLines(0)
            btnFind.Visible = Mode <> "Add"
            If Mode = "Add" Then
                ' The RowFilter keeps only claim (C) batches. InOpenBatch checks again at save
                ' that the chosen batch is not closed.
                Dim open As dsClaims.tblBatchSummaryDataTable = TblBatchSummaryTableAdapter1.GetDataBy6
                open.DefaultView.RowFilter = "tBatchUse = 'C'"
                cbBatch.DataSource = open.DefaultView
                cbBatch.DisplayMember = "tBatchNo"
                ' Add mode starts blank and loads no claim.
                Exit Sub
            End If
            cbBatch.Enabled = False
            tbClaimNo.ReadOnly = True
            If Mode = "View" Then
                RenvaTro_Class.SetAllReadOnly(Me)
                dgvLines.ReadOnly = True
                btnSave.Visible = False
                btnAddLine.Visible = False
                btnFindHCP.Visible = False
                cbModifier.Enabled = False
                dgvErrors.Visible = True
            End If
            ' A numeric Tag overrides ClaimID, so Tag "57" opens claim 57. Otherwise a ClaimID set
            ' by the caller is used, and if that is 0 the selector is shown.
            If IsNumeric(Tag) Then ClaimID = CLng(Tag)
            If ClaimID > 0 Then LoadClaim(ClaimID) Else PickClaim()
        End Sub

        Private Sub PickClaim()
            Using f As New frmFind
                ' frmFind leaves its choice in ClaimVariables.xClaimID.
                If f.ShowDialog = DialogResult.OK Then LoadClaim(ClaimVariables.xClaimID)
            End Using
        End Sub

        Friend Sub LoadClaim(ByVal id As Long)
            TblClaimHeaderTableAdapter1.FillByID(DsClaims.tblClaimHeader, id)
            ' If the claim is not found, the form and ClaimID stay as they were.
            If DsClaims.tblClaimHeader.Rows.Count = 0 Then Exit Sub
            Dim h As DataRow = DsClaims.tblClaimHeader.Rows(0)
            ClaimID = id
            cbBatch.Text = MNS(h("tBatchNo"))
            tbClaimNo.Text = MNS(h("tClaimNo"))
            tbMemberNo.Text = MNS(h("tMemberNo"))
            tbPracticeNo.Text = MNS(h("tPracticeNo"))
            ' A NULL date leaves the picker at its previous value.
            If Not IsDBNull(h("dServIn")) Then dtpServIn.Value = CDate(h("dServIn"))
            If Not IsDBNull(h("dServOut")) Then dtpServOut.Value = CDate(h("dServOut"))
            tbRefNo.Text = MNS(h("tRefNo"))
            tbTotAmt.Text = CStr(RenvaTro_Class.MND(h("nTotAmt")))
            LoadLines(id)
            If Mode = "View" Then
                ' Fills all error rows; the filter then keeps only this claim's errors.
                TblClaimErrTableAdapter1.Fill(DsClaims.tblClaimErr)
                bsErrors.Filter = "FK_ClaimHeaderID = " & id
            End If
        End Sub

        ''' <summary>The claim's lines, with an adapter that writes them back.</summary>
        Private Sub LoadLines(ByVal id As Long)
            ' With id 0, this selects the lines of header 0.
            daLines = New SqlDataAdapter("SELECT * FROM tblClaimDetail WHERE FK_HeaderID = @id ORDER BY nLineNo", My.Settings.conRENVATRO)
            daLines.SelectCommand.Parameters.AddWithValue("@id", id)
            Dim cb As New SqlCommandBuilder(daLines)
            ' The builder's update then matches rows by key only, so the last save overwrites
            ' whatever is stored.
            cb.ConflictOption = ConflictOption.OverwriteChanges
            ' Set here: under Mono the builder's own commands (through RowUpdating) write nothing.
            daLines.InsertCommand = cb.GetInsertCommand
            daLines.UpdateCommand = cb.GetUpdateCommand
            Lines = New DataTable("tblClaimDetail")
            daLines.Fill(Lines)
            ' New lines start with 1 unit.
            Lines.Columns("nUnits").DefaultValue = 1D
            Bind(dgvLines, Lines)
            Recalc()
        End Sub

        Private Function LineTotal() As Decimal
            ' Sums tLineAmt over all lines; MND takes the result of Compute, which may be DBNull.
            Return RenvaTro_Class.MND(Lines.Compute("Sum(tLineAmt)", ""))
        End Function

        Private Function ClaimedTotal() As Decimal
            Return CDec(Val(tbTotAmt.Text))
        End Function

        ''' <summary>Benefit = line amount less the member's part; the lines total against the claimed total.</summary>
        Private Sub Recalc()
            If Lines Is Nothing Then Exit Sub
            For Each r As DataRow In Lines.Rows
                ' For example, a line amount of 500 with a member part of 120 gives a benefit of
                ' 380.
                r("nLineAmt_Benefit") = RenvaTro_Class.MND(r("tLineAmt")) - RenvaTro_Class.MND(r("nLineAmt_Member"))
            Next
            tbLineTot.Text = CStr(LineTotal())
            ' Compares exact decimals. The claimed total comes from Val, so non-numeric text
            ' counts as 0. A total of 500 against lines of 380 and 120 is in balance.
            lblBalance.Text = If(ClaimedTotal() = LineTotal(), "In balance", "Out of balance")
        End Sub

        Private Sub dgvLines_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvLines.CellEndEdit
            Recalc()
        End Sub

        Private Sub tbTotAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTotAmt.TextChanged
            Recalc()
        End Sub

        Private Sub btnFindHCP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFindHCP.Click
            Using f As New frmFindHCP
                If f.ShowDialog = DialogResult.OK Then
                    ' frmFindHCP leaves its choice in xHCPNo and xHCPDesc.
                    tbPracticeNo.Text = xHCPNo
                    lblPractice.Text = xHCPDesc
                End If
            End Using
        End Sub

        ''' <summary>A new line for the tariff picked in the tariff finder.</summary>
        Private Sub btnAddLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddLine.Click
            Using f As New frmFindTariff
                ' If the finder is cancelled, no line is added.
                If f.ShowDialog <> DialogResult.OK Then Exit Sub
            End Using
            Dim r As DataRow = Lines.NewRow
            ' xTariffCode holds the tariff the finder returned.
            r("tTariffCode") = xTariffCode
            ' The line takes the header's service-in date, which LoadModifiers uses to pick the
            ' active modifiers.
            r("dServIn") = dtpServIn.Value.Date
            Lines.Rows.Add(r)
            bsLines.Position = bsLines.Count - 1
            LoadModifiers()
        End Sub

        ''' <summary>The modifiers active for the current line's tariff on its service date.</summary>
        Private Sub LoadModifiers()
            Dim v As DataRowView = CType(bsLines.Current, DataRowView)
            If v Is Nothing Then Exit Sub
            ' Uses the line's own service date, or the header's date when the line has none.
            TblModifierTableAdapter1.FillByTariff(DsTariffAdd1.tblModifier, MNS(v("tTariffCode")), If(IsDBNull(v("dServIn")), dtpServIn.Value.Date, CDate(v("dServIn"))))
            ' Leaves no modifier preselected, so only a user's choice reaches
            ' SelectionChangeCommitted.
            cbModifier.SelectedIndex = -1
        End Sub

        Private Sub bsLines_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsLines.CurrentChanged
            LoadModifiers()
        End Sub

        Private Sub cbModifier_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbModifier.SelectionChangeCommitted
            Dim v As DataRowView = CType(bsLines.Current, DataRowView)
            If v Is Nothing Then Exit Sub
            v("tModifier") = cbModifier.SelectedValue
            v("tFlagModifier") = "Y"
            ' Commits the modifier and its flag into the line's row so SaveLines writes them.
            v.EndEdit()
        End Sub

        ''' <summary>A claim number can be captured only when it is a line of a batch that is not closed.</summary>
        Friend Function InOpenBatch(ByVal batch As String, ByVal claimNo As String) As Boolean
            ' Both conditions must hold: the batch has a row not marked Closed, and the claim
            ' number is one of that batch's lines.
            Return TblBatchSummaryTableAdapter1.GetDataBy4(batch).Select("tStatus <> 'Closed'").Length > 0 AndAlso TblBatchDetailsTableAdapter1.GetDataBy(batch, claimNo).Rows.Count > 0
        End Function

        Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
            ' In Edit mode with no claim loaded there is nothing to save.
            If Mode <> "Add" AndAlso ClaimID = 0 Then Exit Sub
            Validate()
            ' Grid edits are committed before Recalc, so the totals and bal reflect what is on
            ' screen.
            dgvLines.EndEdit()
            bsLines.EndEdit()
            Recalc()
            Dim bal As String = If(ClaimedTotal() = LineTotal(), "Y", "N")
            If Mode = "Add" Then
                If Not InOpenBatch(cbBatch.Text, tbClaimNo.Text) Then
                    MsgBox("Claim number " & tbClaimNo.Text & " is not in open batch " & cbBatch.Text, , "iTooth Messages")
                    Exit Sub
                End If
                ' The scheme id is the second '|'-separated part of the returned string, so "A|12"
                ' gives 12; an empty result stores a null scheme.
                Dim scheme As String = RenvaTro_Class.bdQuickFind(My.Settings.conRENVATRO, "tMemNumber", tbMemberNo.Text, "tblMemScheme", , , "FK_SchemeID")
                Dim ta As dsClaimsTableAdapters.tblClaimHeaderTableAdapter = TblClaimHeaderTableAdapter1
                ' A table adapter leaves an already open connection open, so the insert and
                ' funGetHeaderScopeID run in the same session.
                ta.Connection.Open()
                Try
                    ta.Insert(cbBatch.Text, tbMemberNo.Text, tbPracticeNo.Text, Nothing, dtpServIn.Value.Date, dtpServOut.Value.Date, tbRefNo.Text, ClaimedTotal(), LineTotal(), bal,
                              My.User.Name, Now, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, If(String.IsNullOrEmpty(scheme), New Long?, CLng(scheme.Split("|"c)(1))), tbClaimNo.Text)
                    ' The new header's id, through the adapter's stored procedure on the insert's connection.
                    ClaimID = CLng(ta.funGetHeaderScopeID)
                Finally
                    ta.Connection.Close()
                End Try
                Using cn As New SqlConnection(My.Settings.conRENVATRO)
                    ' Marks the batch line as Used and links it to the new header id with the
                    ' member and practice.
                    Dim cmd As New SqlCommand("UPDATE tblBatchDetails SET tStatus = 'Used', UsageRef = @id, tMemberNo = @tMemberNo, nPracNo = @nPracNo WHERE tBatchNo = @tBatchNo AND tClaimNo = @tClaimNo", cn)
                    cmd.Parameters.AddWithValue("@id", ClaimID)
                    cmd.Parameters.AddWithValue("@tMemberNo", tbMemberNo.Text)
                    cmd.Parameters.AddWithValue("@nPracNo", tbPracticeNo.Text)
                    cmd.Parameters.AddWithValue("@tBatchNo", cbBatch.Text)
                    cmd.Parameters.AddWithValue("@tClaimNo", tbClaimNo.Text)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            Else
                ' Edit mode changes the header row that LoadClaim filled; the totals are written
                ' separately by UpdateHeaderTotals.
                Dim h As dsClaims.tblClaimHeaderRow = DsClaims.tblClaimHeader(0)
                h.tMemberNo = tbMemberNo.Text
                h.tPracticeNo = tbPracticeNo.Text
                h.dServIn = dtpServIn.Value.Date
                h.dServOut = dtpServOut.Value.Date
                h.tRefNo = tbRefNo.Text
                h.tLastUser = My.User.Name
                h.dLastUpdate = Now
                TblClaimHeaderTableAdapter1.Update(DsClaims.tblClaimHeader)
            End If
            ' Runs after the header is saved, because SaveLines needs ClaimID, which is new after
            ' an insert.
            SaveLines()
            TblClaimHeaderTableAdapter1.UpdateHeaderTotals(ClaimedTotal(), LineTotal(), bal, ClaimID)
            MsgBox("Claim " & tbClaimNo.Text & " saved" & If(bal = "N", ": the lines do not add up to the claimed total", ""), , "iTooth Messages")
            ' With Tag now numeric, Mode becomes Edit, so a second Save updates this claim instead
            ' of inserting another.
            Tag = CStr(ClaimID)
            cbBatch.Enabled = False
            tbClaimNo.ReadOnly = True
            ' Reloads the header and lines so new line ids and the stored values are shown.
            LoadClaim(ClaimID)
        End Sub

        ''' <summary>Writes the lines and, per line, its amounts in tblClaimAdd.</summary>
        Private Sub SaveLines()
            ' Holds the line numbers of new lines, because their ids exist only after the
            ' read-back.
            Dim added As New List(Of Long)
            Dim n As Long = 0
            For Each r As DataRow In Lines.Rows
                n += 1
                If r.RowState = DataRowState.Added Then added.Add(n)
                r("FK_HeaderID") = ClaimID
                r("nLineNo") = n
                r("tUser") = My.User.Name
                r("dUpdateDate") = Now
                If IsDBNull(r("dServIn")) Then r("dServIn") = dtpServIn.Value.Date
            Next
            daLines.Update(Lines)
            ' Read back for the new lines' ids.
            LoadLines(ClaimID)
            ' One connection serves all the tblClaimAdd updates. The adapter's inserts use its own
            ' connection.
            Using cn As New SqlConnection(My.Settings.conRENVATRO)
                cn.Open()
                For Each r As DataRow In Lines.Rows
                    Dim amt As Decimal = RenvaTro_Class.MND(r("tLineAmt")), member As Decimal = RenvaTro_Class.MND(r("nLineAmt_Member"))
                    ' New lines get a tblClaimAdd row and existing lines have theirs updated. An
                    ' amount of 500 with a member part of 120 stores a benefit of 380.
                    If added.Contains(CLng(r("nLineNo"))) Then
                        TblClaimAddTableAdapter1.Insert(CLng(r("id")), amt, member, amt - member, Nothing, Nothing, Nothing, Nothing, Nothing)
                    Else
                        Dim cmd As New SqlCommand("UPDATE tblClaimAdd SET nTariffAmt = @amt, nMemberAmt = @member, nBenefitAmt = @benefit WHERE FK_ClaimDetailID = @id", cn)
                        cmd.Parameters.AddWithValue("@amt", amt)
                        cmd.Parameters.AddWithValue("@member", member)
                        cmd.Parameters.AddWithValue("@benefit", amt - member)
                        cmd.Parameters.AddWithValue("@id", r("id"))
                        cmd.ExecuteNonQuery()
                    End If
                Next
            End Using
        End Sub

        Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
            PickClaim()
        End Sub

        Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
            Close()
        End Sub
    End Class
End Namespace
