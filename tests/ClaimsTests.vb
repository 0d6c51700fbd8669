Imports System.Reflection
Imports RenvaTro.da_itoothproject_Claims

''' <summary>Claims Management: batch control, claim capture, view, edit, batch letters, ortho/auth batches.</summary>
<TestFixture>
Public Class ClaimsTests
    ''' <summary>
    ''' Codes made fresh by MakeData before every test, so each test works with its own member,
    ''' practice and tariff instead of rows left by other tests.
    ''' </summary>
    Private member, prac, tariff As String
    ''' <summary>
    ''' Ids of the scheme, member and dependant rows that MakeData inserts. The saved claim header
    ''' is checked against schemeID, and the ortho record is built from memberID and depID.
    ''' </summary>
    Private schemeID, memberID, depID As Long

    ''' <summary>A scheme, a member with a dependant, a practice with an address, and a tariff with a modifier.</summary>
    <SetUp>
    Public Sub MakeData()
        ' The one value u from TestDb.Unique is used as the scheme code, tariff code and address
        ' line, and each lookup below filters on it or on a code built from it.
        Dim u As String = TestDb.Unique("")
        ' The practice number is the first seven characters of u, so Unique must return at least
        ' seven characters or Substring throws.
        member = "M" & u : prac = u.Substring(0, 7) : tariff = u
        TestDb.Exec("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOtionName) VALUES (@p0, 'Scheme', 'Option')", u)
        ' MAX(id) takes the newest row carrying this scheme code, which is the row just inserted
        ' as long as the code is not already in use.
        schemeID = CLng(TestDb.Scalar("SELECT MAX(id) FROM tblSchemeTable WHERE tSchemeCode = @p0", u))
        TestDb.Exec("INSERT INTO tblMemScheme (FK_SchemeID, tMemNumber, tMM_Surname) VALUES (@p0, @p1, 'Smith')", schemeID, member)
        memberID = CLng(TestDb.Scalar("SELECT id FROM tblMemScheme WHERE tMemNumber = @p0", member))
        ' The dependant number 1 set here is what the letter test expects to read back as
        ' "Dependant: 1" and what the ortho test writes as nDepID.
        TestDb.Exec("INSERT INTO tblMemDetails (FK_MemberID, nDepId, tNames) VALUES (@p0, 1, 'Ann')", memberID)
        depID = CLng(TestDb.Scalar("SELECT id FROM tblMemDetails WHERE FK_MemberID = @p0", memberID))
        TestDb.Exec("INSERT INTO tblAddress (tPosAd1) VALUES (@p0)", u)
        ' The practice's address is found by a subquery on the address line just inserted. The
        ' title, initials and surname given here come back as "Dr A Jones" in the generated
        ' letter.
        TestDb.Exec("INSERT INTO tblMHCP (nPracNo, tSurname, tTitle, tInitials, FK_AddressID) VALUES (@p0, 'Jones', 'Dr', 'A', (SELECT MAX(id) FROM tblAddress WHERE tPosAd1 = @p1))", prac, u)
        TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc) VALUES (@p0, 'Filling')", tariff)
        ' The modifier is active from 30 days before today to 30 days after. The add-claim test
        ' expects exactly this one modifier to be offered for the tariff and "8009" to be stored
        ' on the line.
        TestDb.Exec("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate) VALUES ('8009', @p0, @p1, @p2)", tariff, Today.AddDays(-30), Today.AddDays(30))
    End Sub

    ''' <summary>Picks the row whose cell col holds value in a finder's DataGridView1, then clicks its button.</summary>
    Private Shared Function Pick(ByVal col As Integer, ByVal value As String, ByVal button As String) As Action(Of Form)
        ' The returned action is handed to a Dialogs scope as OnForm and runs against the finder
        ' form it receives. If no row of DataGridView1 has value in cell col, nothing is clicked.
        Return Sub(x)
                   ' Find searches all nested controls. Indexing (0) throws when the form has no
                   ' control of that name.
                   Dim g = CType(x.Controls.Find("DataGridView1", True)(0), DataGridView)
                   Dim row = g.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(col).Value) = value)
                   If row Is Nothing Then Return
                   ' DataGridView will not accept a hidden cell as CurrentCell, and the key column
                   ' col may be hidden, so the first visible cell of the matched row is used
                   ' instead.
                   g.CurrentCell = row.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                   CType(x.Controls.Find(button, True)(0), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Reflection calls a private event handler of o by name, with o itself as the sender. This
    ''' drives handlers such as SelectionChangeCommitted and MouseDoubleClick, which do not fire
    ''' when a test sets a value from code. A misspelt name makes GetMethod return Nothing and the
    ''' call throw.
    ''' </summary>
    Private Shared Sub Handler(ByVal o As Object, ByVal name As String, ByVal e As EventArgs)
        o.GetType.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, {o, e})
    End Sub

    ''' <summary>
    ''' Registers a batch on frmBatchControl and returns its number. Batch number 12 gives "12" for
    ''' use "C", and for use "A" it gives "A12". The number is read from tbBatchNo before Register
    ''' is clicked.
    ''' </summary>
    Private Shared Function RegisterBatch(ByVal use As String, ByVal first As Integer, ByVal last As Integer) As String
        Using f As New frmBatchControl, d As New Dialogs(DialogResult.OK)
            f.Show()
            f.cbUse.SelectedItem = use
            f.tbStartClaim.Text = CStr(first)
            f.tbEndClaim.Text = CStr(last)
            ' Only batches of use "C" keep the bare number. Every other use gets its letter in
            ' front.
            Dim batch As String = If(use = "C", "", use) & f.tbBatchNo.Text
            f.btnRegister.PerformClick()
            ' Single fails the test unless the registration produced exactly one message, and that
            ' message must name the batch as registered.
            StringAssert.Contains("Batch " & batch & " registered", d.Messages.Single)
            Return batch
        End Using
    End Function

    ''' <summary>Captures a claim with one line through the claim screen; returns its header id (0 when refused) and the message.</summary>
    Private Function Capture(ByVal batch As String, ByVal claimNo As String, ByVal total As String, ByVal amount As Decimal, ByRef message As String) As Long
        ' Add mode is set through Tag, the same way the add-claim test does it. The practice
        ' number is typed in directly rather than picked in the finder.
        Using f As New frmClaim With {.Tag = "Add"}
            f.Show()
            f.cbBatch.Text = batch
            f.tbClaimNo.Text = claimNo
            f.tbMemberNo.Text = member
            f.tbPracticeNo.Text = prac
            ' The total goes in as text. The line amount is a Decimal turned into text by CStr, so
            ' a whole number such as 50 becomes "50".
            f.tbTotAmt.Text = total
            AddLine(f, CStr(amount))
            ' A separate Dialogs scope wraps only the save, so Messages holds the save's own
            ' message. AddLine's finder scope has already closed by this point.
            Using d As New Dialogs(DialogResult.OK)
                f.btnSave.PerformClick()
                message = d.Messages.Single
            End Using
            ' ClaimID is read while the form is still open. Callers take 0 to mean the save was
            ' refused, as ClaimRules asserts.
            Return f.ClaimID
        End Using
    End Function

    ''' <summary>Adds a line for the tariff picked in the tariff finder and types its amount into the lines grid.</summary>
    Private Sub AddLine(ByVal f As frmClaim, ByVal amount As String)
        ' Add Line opens the tariff finder. Pick selects this test's tariff in its first column
        ' and presses OK_Button.
        Using d As New Dialogs(DialogResult.OK) With {.OnForm = Pick(0, tariff, "OK_Button")}
            f.btnAddLine.PerformClick()
        End Using
        ' The new line is the binding source's current row, so bsLines.Position is its index in
        ' the grid.
        TypeIn(f.dgvLines, f.bsLines.Position, "tLineAmt", amount)
    End Sub

    <Test>
    Public Sub BatchControlRegistersABatchWithItsClaimNumbers()
        ' Claim numbers 7001 to 7003 should give one tblBatchDetails row per number.
        Dim batch As String = RegisterBatch("C", 7001, 7003)
        Dim s As DataRow = TestDb.Table("SELECT tBatchUse, tBatchType, tStatus, tStartClaim, tEndClaim, nBatchYear FROM tblBatchSummary WHERE tBatchNo = @p0", batch).Rows.Cast(Of DataRow).Single
        ' Start and end claim numbers are stored as text. Today.Year is an Integer, and NUnit
        ' compares it numerically with nBatchYear.
        CollectionAssert.AreEqual({"C", "Man", "Open", "7001", "7003", Today.Year}, s.ItemArray)
        ' The claim numbers are text, so the ORDER BY sorts them as strings. That only matches
        ' numeric order here because the numbers all have the same length.
        Dim lines = TestDb.Table("SELECT tClaimNo FROM tblBatchDetails WHERE tBatchNo = @p0 ORDER BY tClaimNo", batch)
        CollectionAssert.AreEqual({"7001", "7002", "7003"}, lines.Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray)
    End Sub

    <Test>
    Public Sub BatchControlClosesAndReopensABatch()
        Dim batch As String = RegisterBatch("A", 1, 1)
        Using f As New frmBatchControl
            f.Show()
            ' Find returns the row index of the batch. Setting Position makes it the current batch
            ' that Close and Open act on.
            f.bsBatches.Position = f.bsBatches.Find("tBatchNo", batch)
            f.btnClose.PerformClick()
            Assert.AreEqual("Closed", TestDb.Scalar("SELECT tStatus FROM tblBatchSummary WHERE tBatchNo = @p0", batch))
            ' Closing also stamps dProcessed. Reopening is checked only through the status.
            Assert.IsFalse(IsDBNull(TestDb.Scalar("SELECT dProcessed FROM tblBatchSummary WHERE tBatchNo = @p0", batch)))
            f.btnOpen.PerformClick()
            Assert.AreEqual("Open", TestDb.Scalar("SELECT tStatus FROM tblBatchSummary WHERE tBatchNo = @p0", batch))
        End Using
    End Sub

    <Test>
    Public Sub AddClaimSavesHeaderLinesAndTotals()
        Dim batch As String = RegisterBatch("C", 7201, 7202)
        Using f As New frmClaim With {.Tag = "Add"}
            f.Show()
            f.cbBatch.Text = batch
            f.tbClaimNo.Text = "7201"
            f.tbMemberNo.Text = member
            f.tbRefNo.Text = "REF1"
            ' Column 5 of the practice finder's grid holds the practice number. Picking a row
            ' should fill tbPracticeNo, which the next assert checks.
            Using d As New Dialogs(DialogResult.OK) With {.OnForm = Pick(5, prac, "OK_Button")}
                f.btnFindHCP.PerformClick()
            End Using
            Assert.AreEqual(prac, f.tbPracticeNo.Text)
            f.tbTotAmt.Text = "150"
            AddLine(f, "100")
            Dim g = f.dgvLines
            ' A new line takes the tariff picked in the finder and one unit.
            Assert.AreEqual({tariff, "1"}, {g.Rows(0).Cells("colTariff").FormattedValue, g.Rows(0).Cells("colUnits").FormattedValue}, "the tariff picked in frmFindTariff")
            ' The only modifier offered is the 8009 row MakeData made active around today.
            Assert.AreEqual(1, f.cbModifier.Items.Count)
            f.cbModifier.SelectedIndex = 0
            ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so the
            ' handler is called directly to apply the modifier to the line.
            Handler(f, "cbModifier_SelectionChangeCommitted", EventArgs.Empty)
            TypeIn(g, 0, "tToothNo", "11")
            ' A member share of 20 on a line of 100 leaves a benefit of 100 − 20 = 80, which is
            ' checked after the save.
            TypeIn(g, 0, "nLineAmt_Member", "20")
            ' Lines of 100 against a claimed 150 are out of balance. Adding a second line of 50
            ' makes 150 and brings them into balance.
            Assert.AreEqual("Out of balance", f.lblBalance.Text)
            AddLine(f, "50")
            Assert.AreEqual({"150", "In balance"}, {f.tbLineTot.Text, f.lblBalance.Text})
            Using d As New Dialogs(DialogResult.OK)
                f.btnSave.PerformClick()
                Assert.AreEqual("Claim 7201 saved", d.Messages.Single)
            End Using
            Dim h As DataRow = TestDb.Table("SELECT tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tRefNo, nTotAmt, nLineAmtTot, tInBalance, FK_SchemeID FROM tblClaimHeader WHERE id = @p0", f.ClaimID).Rows(0)
            CollectionAssert.AreEqual({batch, "7201", member, prac, "REF1", 150D, 150D, "Y", schemeID}, h.ItemArray)
            Dim l = TestDb.Table("SELECT nLineNo, tTariffCode, tToothNo, nUnits, tLineAmt, nLineAmt_Member, nLineAmt_Benefit, tModifier, id FROM tblClaimDetail WHERE FK_HeaderID = @p0 ORDER BY nLineNo", f.ClaimID).Rows
            CollectionAssert.AreEqual({1L, tariff, "11", 1D, 100D, 20D, 80D, "8009"}, l(0).ItemArray.Take(8))
            CollectionAssert.AreEqual({2L, tariff, 1D, 50D, 50D}, {l(1)("nLineNo"), l(1)("tTariffCode"), l(1)("nUnits"), l(1)("tLineAmt"), l(1)("nLineAmt_Benefit")})
            Assert.AreEqual(80D, TestDb.Scalar("SELECT nBenefitAmt FROM tblClaimAdd WHERE FK_ClaimDetailID = @p0", l(0)("id")))
            Dim b As DataRow = TestDb.Table("SELECT tStatus, UsageRef, tMemberNo, nPracNo FROM tblBatchDetails WHERE tBatchNo = @p0 AND tClaimNo = '7201'", batch).Rows(0)
            ' Saving marks the batch's claim-number row Used, with UsageRef holding the new header
            ' id and the member and practice copied onto it.
            CollectionAssert.AreEqual({"Used", f.ClaimID, member, prac}, b.ItemArray)
        End Using
    End Sub

    <Test>
    Public Sub ViewerFindsAClaimAndShowsItsLinesAndErrors()
        Dim batch As String = RegisterBatch("C", 7301, 7301)
        ' The claim is captured in balance (50 against 50) and the save message is ignored.
        Dim id As Long = Capture(batch, "7301", "50", 50, Nothing)
        ' The error row is inserted directly against the header. The viewer should list it in
        ' bsErrors.
        TestDb.Exec("INSERT INTO tblClaimErr (FK_ClaimHeaderID, tErrCode, tErrInfo) VALUES (@p0, '448', 'Tooth number required')", id)
        ' With this Text the viewer opens its claim finder on Show. Pick chooses the row whose
        ' first cell is the header id.
        Using d As New Dialogs(DialogResult.OK) With {.OnForm = Pick(0, CStr(id), "Select_Button")}, f As New frmClaimViewer With {.Text = "Claim Viewer"}
            f.Show()
            Assert.AreEqual("7301", f.tbClaimNo.Text)
            Assert.AreEqual(member, f.tbMemberNo.Text)
            Assert.AreEqual({tariff, "50.00"}, {f.dgvLines.Rows(0).Cells("colTariff").FormattedValue, f.dgvLines.Rows(0).Cells("colAmt").FormattedValue})
            Assert.AreEqual(1, f.bsErrors.Count)
            ' The viewer must not offer a save.
            Assert.IsFalse(f.btnSave.Visible)
        End Using
        ' With the header id in Tag the viewer loads the claim directly, and no Dialogs scope is
        ' opened around it.
        Using f As New frmClaimViewer With {.Tag = id}
            f.Show()
            Assert.AreEqual("7301", f.tbClaimNo.Text)
        End Using
    End Sub

    <Test>
    Public Sub EditClaimSavesHeaderAndLineChanges()
        Dim batch As String = RegisterBatch("C", 7401, 7401)
        Dim id As Long = Capture(batch, "7401", "50", 50, Nothing)
        ' frmClaimEdit opens the same finder on Show. Its Dialogs scope also records the save
        ' message read further down.
        Using d As New Dialogs(DialogResult.OK) With {.OnForm = Pick(0, CStr(id), "Select_Button")}, f As New frmClaimEdit
            f.Show()
            f.tbRefNo.Text = "REF2"
            f.tbTotAmt.Text = "75"
            Assert.AreEqual("50.00", f.dgvLines.Rows(0).Cells("colAmt").FormattedValue)
            ' The line is raised to 75 to match the new total of 75, so the header is expected
            ' back in balance ("Y").
            TypeIn(f.dgvLines, 0, "tLineAmt", "75")
            f.btnSave.PerformClick()
            Assert.AreEqual("Claim 7401 saved", d.Messages.Single)
        End Using
        CollectionAssert.AreEqual({"REF2", 75D, 75D, "Y"}, TestDb.Table("SELECT tRefNo, nTotAmt, nLineAmtTot, tInBalance FROM tblClaimHeader WHERE id = @p0", id).Rows(0).ItemArray)
        Assert.AreEqual(75D, TestDb.Scalar("SELECT tLineAmt FROM tblClaimDetail WHERE FK_HeaderID = @p0", id))
        ' The line's tblClaimAdd row takes the edited amount as nTariffAmt.
        Assert.AreEqual(75D, TestDb.Scalar("SELECT a.nTariffAmt FROM tblClaimAdd a INNER JOIN tblClaimDetail d ON d.id = a.FK_ClaimDetailID WHERE d.FK_HeaderID = @p0", id))
    End Sub

    <Test>
    Public Sub BatchLettersOnePerLineWithAPractice()
        ' Use "O" with claims 1 to 2 gives two batch lines, and only the first one is given a
        ' member and practice below.
        Dim batch As String = RegisterBatch("O", 1, 2)
        Using f As New frmBatchControl, d As New Dialogs(DialogResult.OK)
            f.Show()
            f.bsBatches.Position = f.bsBatches.Find("tBatchNo", batch)
            ' bsLines lists the current batch's lines. The first is edited through its
            ' DataRowView, and Save Lines writes it back.
            Dim line = CType(f.bsLines(0), DataRowView)
            line("tMemberNo") = member : line("nDepID") = 1 : line("nPracNo") = prac
            f.btnSaveLines.PerformClick()
        End Using
        Using f As New frmBatchDocs, d As New Dialogs(DialogResult.OK)
            f.Show()
            f.bsBatches.Position = f.bsBatches.Find("tBatchNo", batch)
            f.btnCreate.PerformClick()
            ' One letter is expected, because only one line has a practice.
            StringAssert.StartsWith("1 letters for batch " & batch, d.Messages.Single)
            Dim file As String = CStr(f.lbFiles.Items(0))
            ' The letter is written under the strProvLetters folder from settings, and its name is
            ' built from the batch number, 1 and the practice number.
            Assert.AreEqual(RenvaTro.My.MySettings.Default.strProvLetters & "B_" & batch & "_1_" & prac & ".docx", file)
            Using doc = DocumentFormat.OpenXml.Packaging.WordprocessingDocument.Open(file, False)
                ' Paragraph texts are joined with line feeds, so Contains with a line feed on each
                ' side matches a whole paragraph.
                Dim text As String = String.Join(vbLf, doc.MainDocumentPart.Document.Body.Elements(Of DocumentFormat.OpenXml.Wordprocessing.Paragraph).Select(Function(p) p.InnerText))
                StringAssert.Contains(vbLf & "Dr A Jones" & vbLf, text)
                StringAssert.Contains(vbLf & "Member number: " & member & "   Dependant: 1" & vbLf, text)
            End Using
        End Using
    End Sub

    <Test>
    Public Sub AuthViewerListsOrthoBatchesAndOpensALinesOrthoRecord()
        Dim batch As String = RegisterBatch("O", 1, 1)
        ' Random six-digit authorisation number for the ortho record. Next's upper bound is
        ' exclusive.
        Dim pa As Integer = New Random().Next(100000, 999999)
        ' The ortho record carries the auth number, the tariff and an amount of 1200, and is tied
        ' to the batch by tBatchNo.
        TestDb.Exec("INSERT INTO tblMemOrthodontics (FK_MemberID, FK_DependantID, FK_MHCPID, tAuth, tTariffCode, mAmount, tBatchNo) VALUES (@p0, @p1, 1, @p2, @p3, 1200, @p4)", memberID, depID, CStr(pa), tariff, batch)
        ' The batch line is marked Used, with UsageRef set to the auth number and the member,
        ' dependant and practice filled in.
        TestDb.Exec("UPDATE tblBatchDetails SET tMemberNo = @p0, nDepID = 1, nPracNo = @p1, tStatus = 'Used', UsageRef = @p2 WHERE tBatchNo = @p3", member, prac, pa, batch)
        Dim shown As String = Nothing
        Using f As New frmAuthViewer, d As New Dialogs(DialogResult.Cancel)
            ' When frmMemOrthoAdd appears, TextBox4 and TextBox8 are captured as "text|text". The
            ' Cancel answer is what the scope gives that form.
            d.OnForm = Sub(x) If TypeOf x Is frmMemOrthoAdd Then shown = CType(x, frmMemOrthoAdd).TextBox4.Text & "|" & CType(x, frmMemOrthoAdd).TextBox8.Text
            f.Show()
            ' Column 5 of the batch grid holds the batch number. Making a cell of it current
            ' should load the batch's lines into DataGridView2.
            Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(5).Value) = batch)
            f.DataGridView1.CurrentCell = row.Cells(5)
            Assert.AreEqual(1, f.DataGridView2.Rows.Count)
            f.DataGridView2.CurrentCell = f.DataGridView2.Rows(0).Cells("tMemberNo")
            ' A left-button MouseEventArgs with a click count of 2 stands in for the double-click
            ' that opens the line's ortho record.
            Handler(f, "DataGridView2_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        End Using
        ' The record opened shows the auth number and the amount formatted as 1200.00.
        Assert.AreEqual(pa & "|1200.00", shown)
    End Sub

    ''' <summary>A claim number must be a line of an open batch; the header says whether the lines add up to the claimed total.</summary>
    <Test>
    Public Sub ClaimRules()
        Dim batch As String = RegisterBatch("C", 7501, 7503)
        Dim message As String = Nothing
        ' 7599 is outside the batch's range of 7501 to 7503, so the save is refused and no header
        ' id comes back.
        Assert.AreEqual(0L, Capture(batch, "7599", "10", 10, message), "not a claim number of the batch")
        Assert.AreEqual("Claim number 7599 is not in open batch " & batch, message)
        ' A claimed total of 100 against lines of 90 is still saved, with the header marked out of
        ' balance ("N").
        Dim id As Long = Capture(batch, "7502", "100", 90, message)
        StringAssert.EndsWith("the lines do not add up to the claimed total", message)
        CollectionAssert.AreEqual({100D, 90D, "N"}, TestDb.Table("SELECT nTotAmt, nLineAmtTot, tInBalance FROM tblClaimHeader WHERE id = @p0", id).Rows(0).ItemArray)
        Using f As New frmBatchControl
            f.Show()
            f.bsBatches.Position = f.bsBatches.Find("tBatchNo", batch)
            ' The batch is closed, so no further claim number of it can be captured.
            f.btnClose.PerformClick()
        End Using
        Assert.AreEqual(0L, Capture(batch, "7503", "10", 10, message), "closed batch")
        ' Only 7502 was ever stored, which shows that both refused captures wrote no header.
        Assert.AreEqual(0, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblClaimHeader WHERE tBatchNo = @p0 AND tClaimNo <> '7502'", batch)))
    End Sub
End Class
