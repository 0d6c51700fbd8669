Imports RunClinicalRuleValidation

''' <summary>Clinical validation: each rule check on lines of a batch of its own, and a run from the menu's screen.</summary>
<TestFixture>
Public Class ClinValidationTests
    ''' <summary>
    ''' Set to a unique value before every test. Each claim is filed under it and each check is run
    ''' on it, so a test validates only its own lines.
    ''' </summary>
    Private Batch As String

    <SetUp>
    Public Sub NewBatch()
        Batch = TestDb.Unique("CV")
    End Sub

    ''' <summary>A rule stored as frmClinRule's Save stores it; returns its (new) tariff code.</summary>
    Private Shared Function Rule(ByVal crType As String, ByVal p1 As String, ByVal p2 As String, ByVal p3 As String, ByVal p4 As String, ByVal p7 As String, ByVal p8 As String, ByVal msg As String, Optional ByVal tariff As String = Nothing) As String
        ' Without a tariff the rule gets a new code. Passing one hangs a second rule on the same
        ' tariff, as LaboratoryCodes does.
        tariff = If(tariff, TestDb.Unique(""))
        ' Arguments follow the table adapter's Insert order. The rule is stored with status "Add",
        ' the message code msg and empty fifth and sixth parameters.
        Call New dsClinRulesTableAdapters.tblClinRuleTableAdapter().Insert(99, tariff, crType, "", p1, p2, p3, p4, "", "", p7, p8, "Add", 0, msg, "", 0)
        Return tariff
    End Function

    ''' <summary>A claim of the test's batch for a new member; returns the header id.</summary>
    Private Function Claim(Optional ByVal member As String = Nothing) As Long
        ' Each claim gets a new member unless one is given. History checks see several claims only
        ' when a test passes the same member.
        TestDb.Exec("INSERT INTO tblClaimHeader (tBatchNo, tMemberNo) VALUES (@p0, @p1)", Batch, If(member, TestDb.Unique("M")))
        Return CLng(TestDb.Scalar("SELECT MAX(id) FROM tblClaimHeader WHERE tBatchNo = @p0", Batch))
    End Function

    ''' <summary>
    ''' Each line is for dependant 0 on the given service date, and units default to 1. Tooth, auth
    ''' code and birth date are passed only where a check needs them.
    ''' </summary>
    Private Shared Function Line(ByVal header As Long, ByVal tariff As String, ByVal serv As Date, Optional ByVal tooth As String = Nothing, Optional ByVal units As Decimal = 1, Optional ByVal auth As String = Nothing, Optional ByVal dob As Object = Nothing) As Long
        TestDb.Exec("INSERT INTO tblClaimDetail (FK_HeaderID, tDepNo, dServIn, tTariffCode, nUnits, tToothNo, tAuthCode, dDepBirthdate) VALUES (@p0, 0, @p1, @p2, @p3, @p4, @p5, @p6)", header, serv, tariff, units, tooth, auth, dob)
        Return CLng(TestDb.Scalar("SELECT MAX(id) FROM tblClaimDetail WHERE FK_HeaderID = @p0", header))
    End Function

    ''' <summary>The line's error codes in tblClaimErr, in order.</summary>
    Private Shared Function Errs(ByVal detail As Long) As String
        ' The codes are comma-joined in insertion order, and a line with no errors gives "".
        Return String.Join(",", TestDb.Table("SELECT tErrCode FROM tblClaimErr WHERE FK_ClaimDetailID = @p0 ORDER BY id", detail).AsEnumerable.Select(Function(r) CStr(r(0))))
    End Function

    <Test>
    Public Sub AgeAndAuthority()
        ' The Age rule flags patients who are not under 12 years, with message 400. The Req rule
        ' with No then Yes demands an authorisation code, with message 409.
        Dim age As String = Rule("Age", "12", "<", "Years", "", "", "", "400")
        Dim auth As String = Rule("Req", "No", "Yes", "", "", "", "", "409")
        Dim h As Long = Claim()
        ' Born in 2000, the patient is 24 on 1 March 2024 and gets 400. Born in 2020, the patient
        ' is 4 and passes. The young line sits in a claim of its own.
        Dim old As Long = Line(h, age, #3/1/2024#, dob:=#1/1/2000#), young As Long = Line(Claim(), age, #3/1/2024#, dob:=#1/1/2020#)
        Dim noAuth As Long = Line(h, auth, #3/1/2024#), withAuth As Long = Line(h, auth, #3/1/2024#, auth:="A1")
        ' One run of ClinRuleTest_Age reports both the age error and the missing-authorisation
        ' error.
        ClinValidation_General.ClinRuleTest_Age(TestDb.ConString, Batch, 0)
        Assert.AreEqual("400", Errs(old))
        Assert.AreEqual("", Errs(young))
        Assert.AreEqual("409", Errs(noAuth))
        Assert.AreEqual("", Errs(withAuth))
        ' The error code is also copied onto the line with bErr set to 1, and the error row points
        ' back to the claim header.
        Dim row = TestDb.Table("SELECT tError_Clinical, bErr FROM tblClaimDetail WHERE id = @p0", old).Rows(0)
        Assert.AreEqual("400", row("tError_Clinical"))
        Assert.AreEqual(1, CInt(row("bErr")))
        Assert.AreEqual(h, CLng(TestDb.Scalar("SELECT FK_ClaimHeaderID FROM tblClaimErr WHERE FK_ClaimDetailID = @p0", old)))
        ' Running the check again on the same batch leaves a single 400 on the line.
        ClinValidation_General.ClinRuleTest_Age(TestDb.ConString, Batch, 0)
        Assert.AreEqual("400", Errs(old), "a second run does not repeat the error")
    End Sub

    <Test>
    Public Sub MustHaveToothNo()
        ' Req with Yes then No demands a tooth number, with message 448. The line with tooth 11
        ' passes.
        Dim t As String = Rule("Req", "Yes", "No", "", "", "", "", "448")
        Dim h As Long = Claim()
        Dim bad As Long = Line(h, t, #3/1/2024#), good As Long = Line(h, t, #3/1/2024#, "11")
        ClinValidation_General.ClinRuleTest_MustHaveToothNo(TestDb.ConString, Batch, 0)
        Assert.AreEqual("448", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub QuantityPerClaim()
        ' At most 1 unit per claim (tParm4 "Claim"), so the 2-unit line gets 417.
        Dim t As String = Rule("QtyRes", "1", "", "", "Claim", "", "", "417")
        Dim bad As Long = Line(Claim(), t, #3/1/2024#, units:=2), good As Long = Line(Claim(), t, #3/1/2024#)
        ClinValidation_General.ClinRuleTest_CheckQtyUnits(TestDb.ConString, Batch, 0)
        Assert.AreEqual("417", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub MaximumInHistory()
        ' Allows 1 per 6 months. The 1 March line falls within 6 months of 10 January and gets
        ' 417. The 1 December line is more than 6 months after both and passes.
        Dim t As String = Rule("QtyRes", "1", "6", "Months", "", "", "", "417")
        Dim member As String = TestDb.Unique("M")
        Dim first As Long = Line(Claim(member), t, #1/10/2024#), second As Long = Line(Claim(member), t, #3/1/2024#), later As Long = Line(Claim(member), t, #12/1/2024#)
        ClinValidation_General.ClinRuleTest_CheckMaxInHistory(TestDb.ConString, Batch, 0)
        Assert.AreEqual("", Errs(first))
        Assert.AreEqual("417", Errs(second))
        Assert.AreEqual("", Errs(later))
    End Sub

    <Test>
    Public Sub ExclusionPerType()
        Dim other As String = TestDb.Unique("")
        ' A TarPerType rule of "Tooth" with the other tariff in tParm8 forbids both tariffs on the
        ' same tooth. Tooth 11 with 11 in one claim gets 484, and 11 with 21 passes.
        Dim t As String = Rule("TarPerType", "Tooth", "", "", "", "", other, "484")
        Dim h As Long = Claim(), h2 As Long = Claim()
        Dim bad As Long = Line(h, t, #3/1/2024#, "11"), good As Long = Line(h2, t, #3/1/2024#, "11")
        Line(h, other, #3/1/2024#, "11")
        Line(h2, other, #3/1/2024#, "21")
        ClinValidation_General.ClinRuleTest_ExclusionTypes(TestDb.ConString, Batch, 0)
        Assert.AreEqual("484", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub ValidTeeth()
        ' The rule lists teeth 11, 12 and 13 and has no message code. The check still writes 448
        ' for tooth 14.
        Dim t As String = Rule("Req", "No", "No", "", "", "", "11,12,13", "")
        Dim h As Long = Claim()
        Dim bad As Long = Line(h, t, #3/1/2024#, "14"), good As Long = Line(h, t, #3/1/2024#, "12")
        ClinValidation_General.ClinRuleTest_CheckForValidTeeth(TestDb.ConString, Batch, 0)
        Assert.AreEqual("448", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub MustBeWith()
        Dim other As String = TestDb.Unique("")
        ' MW with the other tariff in tParm8 makes the line need that tariff. The claim holding
        ' the other tariff passes and the lone line gets 413.
        Dim t As String = Rule("Other", "", "", "", "", "MW", other, "413")
        Dim h As Long = Claim()
        Dim good As Long = Line(h, t, #3/1/2024#), bad As Long = Line(Claim(), t, #3/1/2024#)
        Line(h, other, #3/1/2024#)
        ClinValidation_General.ClinRuleTest_MustBeWith(TestDb.ConString, Batch, 0)
        Assert.AreEqual("413", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub NotTogetherInClaim()
        Dim other As String = TestDb.Unique("")
        ' NT-PCL forbids the other tariff in the same claim, giving 443. The same tariff in a
        ' separate claim passes.
        Dim t As String = Rule("Combo", "", "", "", "", "NT-PCL", other, "443")
        Dim h As Long = Claim()
        Dim bad As Long = Line(h, t, #3/1/2024#), good As Long = Line(Claim(), t, #3/1/2024#)
        Line(h, other, #3/1/2024#)
        ClinValidation_General.ClinRuleTest_NotTogetherInClaim(TestDb.ConString, Batch, 0)
        Assert.AreEqual("443", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub NotTogetherWithTrailingPeriod()
        Dim other As String = TestDb.Unique("")
        ' 6 Months trailing: m1's other tariff, two months before 1 March 2024, gives 443. m2's,
        ' fourteen months before, passes.
        Dim t As String = Rule("Combo", "6", "Months", "", "", "NT-TP", other, "443")
        Dim m1 As String = TestDb.Unique("M"), m2 As String = TestDb.Unique("M")
        Line(Claim(m1), other, #1/1/2024#)
        Line(Claim(m2), other, #1/1/2023#)
        Dim bad As Long = Line(Claim(m1), t, #3/1/2024#), good As Long = Line(Claim(m2), t, #3/1/2024#)
        ClinValidation_General.ClinRuleTest_NotTogether_WithTrailingPeriod(TestDb.ConString, Batch, 0)
        Assert.AreEqual("443", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub NotTogetherWithoutTrailingPeriod()
        Dim other As String = TestDb.Unique("")
        ' With no period set, only m1's other tariff on the same service date conflicts. m2's, a
        ' month earlier, passes.
        Dim t As String = Rule("Combo", "", "", "", "", "", other, "443")
        Dim m1 As String = TestDb.Unique("M"), m2 As String = TestDb.Unique("M")
        Line(Claim(m1), other, #3/1/2024#)
        Line(Claim(m2), other, #2/1/2024#)
        Dim bad As Long = Line(Claim(m1), t, #3/1/2024#), good As Long = Line(Claim(m2), t, #3/1/2024#)
        ClinValidation_General.ClinRuleTest_NotTogether_WithOUTTrailingPeriod(TestDb.ConString, Batch, 0)
        Assert.AreEqual("443", Errs(bad))
        Assert.AreEqual("", Errs(good))
    End Sub

    <Test>
    Public Sub LaboratoryCodes()
        Dim lab As String = TestDb.Unique(""), nt As String = TestDb.Unique("")
        ' Lab Codes ties the lab code to the procedure tariff proc, with 413. Lab NT on the same
        ' proc forbids nt beside it, with 443.
        Dim proc As String = Rule("Lab Codes", "", "", "", "", "", lab, "413")
        Rule("Lab NT", "", "", "", "", "", nt, "443", proc)
        Dim h As Long = Claim(), h2 As Long = Claim()
        ' A lab line in a claim with its procedure passes, and a lab line alone gets 413. The
        ' procedure claimed beside nt gets 443.
        Dim withProc As Long = Line(h, lab, #3/1/2024#), alone As Long = Line(Claim(), lab, #3/1/2024#)
        Dim procOk As Long = Line(h, proc, #3/1/2024#), procNt As Long = Line(h2, proc, #3/1/2024#)
        Line(h2, nt, #3/1/2024#)
        ClinValidation_General.NewLabTest(TestDb.ConString, Batch, 0, 0, Nothing, Nothing)
        Assert.AreEqual("413", Errs(alone))
        Assert.AreEqual("", Errs(withProc))
        Assert.AreEqual("443", Errs(procNt))
        Assert.AreEqual("", Errs(procOk))
    End Sub

    ''' <summary>
    ''' Menu General Claim Validation: a general claim file imported as a batch, Run Clinical Validation on that batch
    ''' (all rules, old errors cleared), and the batch's broken lines counted in the general savings report.
    ''' </summary>
    <Test>
    Public Sub ImportedBatchIsValidatedAndReported()
        Dim age As String = Rule("Age", "12", "<", "Years", "", "", "", "400")
        Dim other As String = TestDb.Unique("")
        Dim combo As String = Rule("Combo", "", "", "", "", "NT-PCL", other, "443")
        Dim scheme As String = TestDb.Unique("S"), type As String = TestDb.Unique("imp"), mark As String = TestDb.Unique("EX")
        ' SCOPE_IDENTITY returns the new scheme id in the same batch of statements as the insert.
        Dim schemeId = TestDb.Scalar("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName) VALUES (@p0, @p0); SELECT SCOPE_IDENTITY()", scheme)
        ' The import defaults tie the import type to the scheme, name the account and
        ' member-number columns Acc and MemNo, and start at last batch number 1. The test expects
        ' the import to file its claims under the indicator followed by 2.
        TestDb.Exec("INSERT INTO tblGenDefaults (tImpType, nSchemeNo, nLastBatchNo, tImpConv_Account, tImpConv_MemberNo, tExcelloIndicator) VALUES (@p0, @p1, 1, 'Acc', 'MemNo', @p2)", type, schemeId, mark)
        Batch = mark & "2"
        Dim file As String = IO.Path.Combine(CStr(RenvaTro.My.MySettings.Default.IncomingFiles), type & ".txt")
        Dim m1 As String = TestDb.Unique("M"), m2 As String = TestDb.Unique("M")
        ' The header line names the columns, separated by "|". m1's age line (born 2000) should
        ' get 400 and the combo line beside the other tariff 443. m2's age line (born 2020)
        ' passes. Amounts total 100 + 50 + 30 + 20 = 200.
        IO.File.WriteAllLines(file, {"Acc|MemNo|tDepNo|dServIn|tTariffCode|dDepBirthdate|tLineAmt",
                                     "A1|" & m1 & "|0|2024-03-01|" & age & "|2000-01-01|100", "A1|" & m1 & "|0|2024-03-01|" & combo & "||50",
                                     "A1|" & m1 & "|0|2024-03-01|" & other & "||30", "A2|" & m2 & "|0|2024-03-01|" & age & "|2020-01-01|20"})
        Dim user As String = TestDb.Unique("u")
        ' A user of status 99 with a SHA-1 hashed password and NewPwd 0. The OnForm action below
        ' logs in as this user.
        TestDb.Exec("INSERT INTO Users (Name, Pwd, Status, NewPwd) VALUES (@p0, @p1, 99, 0)", user, iToothSharedCode.Security.HashSHA1("pw"))
        Dim report As DataRow
        ' Showing the main form brings up LoginForm1, which the OnForm action fills in and
        ' confirms. Every other form is given OK.
        Using main As New RENVATRO_Main, d As New Dialogs(DialogResult.OK)
            d.OnForm = Sub(x As Form)
                           Dim login = TryCast(x, LoginForm1)
                           If login Is Nothing Then Return
                           login.UsernameTextBox.Text = user
                           login.PasswordTextBox.Text = "pw"
                           login.OK.PerformClick()
                       End Sub
            main.Show()
            main.ts_GenImport.PerformClick()
            Using f As frmUpload = main.MdiChildren.OfType(Of frmUpload).Single
                ' FindStringExact selects the import type just defined in tblGenDefaults.
                f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact(type)
                f.TextBox1.Text = file
                f.Button1.PerformClick()
            End Using
            ' A stale error code is planted on the other-tariff line, so the run can be seen
            ' clearing old errors.
            TestDb.Exec("UPDATE tblClaimDetail SET tError_Clinical = '999' WHERE ImportBatchDescriptor = @p0 AND tTariffCode = @p1", Batch, other)
            ' Clearing the messages means the count below holds only the validation run's
            ' messages.
            d.Messages.Clear()
            main.ts_GenClinValidation.PerformClick()
            Using f As frmClinRuleValidation = main.MdiChildren.OfType(Of frmClinRuleValidation).Single
                ' Pending window messages are processed before the screen's fields are read.
                Application.DoEvents()
                Assert.AreEqual(Batch, f.TextBox1.Text, "the imported batch")
                Assert.Contains(scheme, f.cb_Scheme.Items.Cast(Of Object).Select(Function(i) f.cb_Scheme.GetItemText(i)).ToList, "the schemes by name")
                f.ComboBox1.Text = "Yes"
                f.CheckedListBox1.SetItemChecked(0, True)
                f.Button1.PerformClick()
                ' The run reports two messages, as the assertion text describes.
                Assert.AreEqual(2, d.Messages.Count, "Done after must-be-with and after the lab codes")
                f.Button2.PerformClick()
                Assert.IsTrue(f.IsDisposed, "Cancel closes the screen")
            End Using
            main.SavingsReportPerSchemeToolStripMenuItem.PerformClick()
            Using f = main.MdiChildren.OfType(Of ITooth_Reports.rptViewerWin).Single
                ' The report's data table is filtered on the scheme name. Single requires exactly
                ' one row for it.
                report = CType(f.ReportViewer1.LocalReport.DataSources(0).Value, DataTable).Select("tSchemeName = '" & scheme & "'").Single
            End Using
        End Using
        Dim lines = TestDb.Table("SELECT d.id, d.tError_Clinical FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON h.id = d.FK_HeaderID WHERE h.tBatchNo = @p0 ORDER BY h.id, d.nLineNo", Batch)
        ' Lines are taken in header order and then line order, matching the file. The other-tariff
        ' line has no error rows.
        Assert.AreEqual({"400", "443", "", ""}, lines.AsEnumerable.Select(Function(r) Errs(CLng(r("id")))).ToArray)
        ' The planted 999 is gone, and the column is DBNull rather than empty.
        Assert.IsTrue(IsDBNull(lines.Rows(2)("tError_Clinical")), "old errors cleared")
        ' 4 lines claim 200. The 2 broken lines (100 + 50) make up the 150 saving.
        Assert.AreEqual({4, 200, 2, 150}, {CInt(report("nLines")), CInt(report("mClaimed")), CInt(report("nErrorLines")), CInt(report("mSaving"))})
    End Sub
End Class
