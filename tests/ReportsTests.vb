Imports RenvaTro.ITooth_Reports

''' <summary>Reports from the menu: savings per scheme, top 10 practitioners, the report selector, the server report.</summary>
<TestFixture>
Public Class ReportsTests
    ''' <summary>
    ''' Main window shared by every test here, logged in as admin once for the fixture.
    ''' </summary>
    Private main As RENVATRO_Main

    <OneTimeSetUp>
    Public Sub StartProgram()
        main = Dialogs.StartProgram("admin", "admin")
    End Sub

    <OneTimeTearDown>
    Public Sub EndProgram()
        main.Dispose()
    End Sub

    ''' <summary>The report's rows as the viewer shows them, after opening it from the menu item.</summary>
    Private Function Report(ByVal item As ToolStripMenuItem) As DataTable
        ' Clicks the item, takes the newest report viewer among the MDI children and returns the
        ' DataTable bound as its first local data source; the viewer is disposed once the table is
        ' read.
        item.PerformClick()
        Using f = main.MdiChildren.OfType(Of rptViewerWin).Last
            Return CType(f.ReportViewer1.LocalReport.DataSources(0).Value, DataTable)
        End Using
    End Function

    Private Shared Function Row(ByVal t As DataTable, ByVal filter As String) As DataRow
        ' The filter must match exactly one row, and the filter text is the failure message when
        ' it does not.
        Dim rows = t.Select(filter)
        Assert.AreEqual(1, rows.Length, filter)
        Return rows(0)
    End Function

    Private Shared Function Scheme(ByVal name As String, ByVal opt As String) As Long
        ' Code and name both get the given name, option code and option name both get opt;
        ' SCOPE_IDENTITY in the same batch returns the new id.
        Return CLng(TestDb.Scalar("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption, tOtionName) VALUES (@p0, @p0, @p1, @p1); SELECT SCOPE_IDENTITY()", name, opt))
    End Function

    ''' <summary>A claim header; Line adds its lines.</summary>
    Private Shared Function Claim(ByVal scheme As Object, ByVal prac As String, ByVal member As String) As Long
        Return CLng(TestDb.Scalar("INSERT INTO tblClaimHeader (FK_SchemeID, tPracticeNo, tMemberNo) VALUES (@p0, @p1, @p2); SELECT SCOPE_IDENTITY()", scheme, prac, member))
    End Function

    Private Shared Function Line(ByVal h As Long, ByVal amount As Decimal, Optional ByVal err As String = Nothing, Optional ByVal bErr As Integer = 0, Optional ByVal dep As Integer = 0) As Long
        ' err is the clinical error text, bErr the error flag and dep the dependant number; by
        ' default a line has no error and dependant 0.
        Return CLng(TestDb.Scalar("INSERT INTO tblClaimDetail (FK_HeaderID, tLineAmt, tError_Clinical, bErr, tDepNo) VALUES (@p0, @p1, @p2, @p3, @p4); SELECT SCOPE_IDENTITY()", h, amount, err, bErr, dep))
    End Function

    ''' <summary>
    ''' Option A has 100 and 50 with clinical errors, 70 with none and 20 flagged by bErr alone,
    ''' giving two errored lines, three codes in tblClaimErr and a saving of 100 + 50 = 150; option
    ''' B gets its own row with 30.
    ''' </summary>
    <Test>
    Public Sub ClinicalErrorsPerSchemeAndOptionSumTheErroredLines()
        Dim name As String = TestDb.Unique("S")
        Dim h As Long = Claim(Scheme(name, "A"), "1", "m")
        Dim l1 As Long = Line(h, 100, "400", 1), l2 As Long = Line(h, 50, "443,417", 1)
        Line(h, 70) : Line(h, 20, bErr:=1)
        ' Each pair is a detail id and one error code; l2 carries two codes, matching its
        ' '443,417' text.
        For Each e In {New Object() {l1, "400"}, New Object() {l2, "443"}, New Object() {l2, "417"}}
            TestDb.Exec("INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_ClaimDetailID, tErrCode) VALUES (@p0, @p1, @p2)", h, e(0), e(1))
        Next
        Line(Claim(Scheme(name, "B"), "1", "m"), 30, "413", 1)
        Dim t = Report(main.tsRep_rptSavings_002)
        Dim ra = Row(t, "tSchemeName = '" & name & "' AND tOtionName = 'A'")
        Assert.AreEqual(2, CInt(ra("nErrorLines")), "only lines with clinical errors")
        Assert.AreEqual(3, CInt(ra("nErrors")))
        Assert.AreEqual(150D, CDec(ra("mSaving")))
        Assert.AreEqual(30D, CDec(Row(t, "tSchemeName = '" & name & "' AND tOtionName = 'B'")("mSaving")))
    End Sub

    ''' <summary>
    ''' Both options count under the one scheme name: four lines claiming 200 + 80 + 40 + 5 = 325,
    ''' of which the three with bErr or clinical text are errors, saving 200 + 80 + 5 = 285.
    ''' </summary>
    <Test>
    Public Sub GeneralSavingsPerScheme()
        Dim name As String = TestDb.Unique("G")
        Dim h As Long = Claim(Scheme(name, "A"), "1", "m")
        Line(h, 200, bErr:=1) : Line(h, 80, "413") : Line(h, 40)
        Line(Claim(Scheme(name, "B"), "1", "m"), 5, bErr:=1)
        Dim r = Row(Report(main.SavingsReportPerSchemeToolStripMenuItem), "tSchemeName = '" & name & "'")
        Assert.AreEqual(4, CInt(r("nLines")))
        Assert.AreEqual(325D, CDec(r("mClaimed")))
        Assert.AreEqual(3, CInt(r("nErrorLines")))
        Assert.AreEqual(285D, CDec(r("mSaving")))
    End Sub

    <Test>
    Public Sub TopPractitionersByAmountAndByDependantsSeen()
        Dim p1 As String = TestDb.Unique("").Substring(0, 7), p2 As String = TestDb.Unique("").Substring(0, 7)
        TestDb.Exec("INSERT INTO tblMHCP (nPracNo, tPracticeName) VALUES (@p0, 'Top Amount'), (@p1, 'Top Patients')", p1, p2)
        ' The highest figure any practice has now, so that the test's practice is the top one.
        Dim most = Function(what As String, rows As String)
                       ' Takes the largest per-practice figure from a derived table; an empty
                       ' result is NULL, read as 0.
                       Dim v = TestDb.Scalar("SELECT MAX(n) FROM (SELECT " & what & " AS n FROM " & rows & " GROUP BY tPracticeNo) x")
                       Return If(IsDBNull(v), 0D, CDec(v))
                   End Function
        ' {0} is an optional DISTINCT and {1} an extra column, so one template serves both the
        ' amount sum and the distinct member and dependant count.
        Dim lines As String = "(SELECT {0} h.tPracticeNo, h.tMemberNo, d.tDepNo{1} FROM tblClaimHeader h INNER JOIN tblClaimDetail d ON d.FK_HeaderID = h.id) p"
        Try
            ' 1000 above any practice's total, split over claims of amount - 1 and 1, so p1 leads
            ' with two claims and exactly that total.
            Dim amount As Decimal = most("SUM(tLineAmt)", String.Format(lines, "", ", d.tLineAmt")) + 1000
            Line(Claim(Nothing, p1, "m1"), amount - 1)
            Line(Claim(Nothing, p1, "m2"), 1)
            Dim r = Report(main.PractionerByAmountToolStripMenuItem).Rows(0)
            Assert.AreEqual(p1, r("tPracticeNo"))
            Assert.AreEqual("Top Amount", r("tPracticeName"))
            Assert.AreEqual(2, CInt(r("nClaims")))
            Assert.AreEqual(amount, CDec(r("mAmount")))
            ' Computed after p1's lines exist, so it beats p1 too. With a current maximum of 4,
            ' seen is 5: dependants 1 to 4 on m1, a repeat of m1's dependant 1 that counts once,
            ' and m2's dependant 1 give 5.
            Dim seen As Integer = CInt(most("COUNT(*)", String.Format(lines, "DISTINCT", ""))) + 1
            Dim h As Long = Claim(Nothing, p2, "m1")
            For i As Integer = 1 To seen - 1
                Line(h, 1, dep:=i)
            Next
            Line(h, 1, dep:=1) : Line(Claim(Nothing, p2, "m2"), 1, dep:=1)
            r = Report(main.PractionerByDependantsSeenToolStripMenuItem).Rows(0)
            Assert.AreEqual(p2, r("tPracticeNo"))
            Assert.AreEqual("Top Patients", r("tPracticeName"))
            Assert.AreEqual(seen, CInt(r("nDependants")), "a patient seen twice counts once")
        Finally
            ' Removes this test's lines, claims and practices whatever the outcome, so they do not
            ' raise the maxima later runs must beat.
            TestDb.Exec("DELETE FROM tblClaimDetail WHERE FK_HeaderID IN (SELECT id FROM tblClaimHeader WHERE tPracticeNo IN (@p0, @p1))", p1, p2)
            TestDb.Exec("DELETE FROM tblClaimHeader WHERE tPracticeNo IN (@p0, @p1)", p1, p2)
            TestDb.Exec("DELETE FROM tblMHCP WHERE nPracNo IN (@p0, @p1)", p1, p2)
        End Try
    End Sub

    ''' <summary>
    ''' The selector lists four reports; choosing one by its key opens a viewer tagged with that
    ''' key, titled with the report's name, whose data has the savings column.
    ''' </summary>
    <Test>
    Public Sub SelectorOpensTheChosenReport()
        main.GoToReportSelectorToolStripMenuItem.PerformClick()
        Using s = main.MdiChildren.OfType(Of frmReportSelector).Last
            Assert.AreEqual(4, s.lstReports.Items.Count)
            s.lstReports.SelectedValue = "GenSavingRep"
            s.btnOpen.PerformClick()
            Using f = main.MdiChildren.OfType(Of rptViewerWin).Last
                Assert.AreEqual("GenSavingRep", f.Tag)
                Assert.AreEqual("Savings Report per Scheme", f.Text)
                Assert.IsTrue(CType(f.ReportViewer1.LocalReport.DataSources(0).Value, DataTable).Columns.Contains("mSaving"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' This report opens outside the MDI children, in a viewer set to remote mode with the report
    ''' server from the settings.
    ''' </summary>
    <Test>
    Public Sub ClinicalErrorsPerSchemeIsTheServerReport()
        main.tsRep_rptSavings_003.PerformClick()
        Using f = Application.OpenForms.OfType(Of rptViewerXX).Last
            Dim v = f.ReportViewer1
            Assert.AreEqual(Microsoft.Reporting.WinForms.ProcessingMode.Remote, v.ProcessingMode)
            Assert.AreEqual("/Reports/rptSavings_003", v.ServerReport.ReportPath)
            Assert.AreEqual(New Uri(RenvaTro.My.MySettings.Default.ReportServer), v.ServerReport.ReportServerUrl)
        End Using
    End Sub
End Class
