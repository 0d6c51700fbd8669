''' <summary>Imports and batch jobs: return files, tariff rates, general claim files, claim summary, PA and ortho linking.</summary>
<TestFixture>
Public Class ImportsTests
    ''' <summary>
    ''' One program instance serves the whole fixture. Menu screens are found among its MDI children
    ''' or in Application.OpenForms, and state one test leaves (such as G.varBatchNo) is still there
    ''' in the next.
    ''' </summary>
    Private main As RENVATRO_Main
    Private Shared ReadOnly Rnd As New Random

    <OneTimeSetUp>
    Public Sub StartProgram()
        ' The program's main window is the default instance: LinkPA shows progress on it.
        main = Dialogs.StartProgram("admin", "admin")
    End Sub

    <OneTimeTearDown>
    Public Sub EndProgram()
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Reads a program setting by name as a string; "ReturnFiles" and "IncomingFiles" give the
    ''' folders the imports here read from and back up to.
    ''' </summary>
    Private Shared Function Folder(ByVal name As String) As String
        Return CStr(RenvaTro.My.MySettings.Default(name))
    End Function

    Private Shared Function ReturnLine(ByVal no As String, ByVal amount As String) As String
        ' Builds 19 pipe-separated fields plus a trailing pipe. Field 2 is random (1 to 99998) and
        ' field 9 is the amount, read back later as F09. ReturnLine("1", "100.50") starts
        ' "1|n|c|d|e|f|g|h|100.50|".
        Return no & "|" & Rnd.Next(1, 99999) & "|c|d|e|f|g|h|" & amount & "|j|k|l|m|n|o|p|q|r|s|"
    End Function

    ''' <summary>Administration > Import Return Files: picks the file and uploads it; returns the messages shown.</summary>
    Private Function UploadReturn(ByVal path As String) As List(Of String)
        ' The click opens a new frmUploadReturns; Last takes the newest of any open ones.
        main.ts_ImportReturn.PerformClick()
        Using f = main.MdiChildren.OfType(Of frmUploadReturns).Last, d As New Dialogs(DialogResult.OK)
            f.TextBox1.Text = path
            f.Button1.PerformClick()
            Return d.Messages
        End Using
    End Function

    <Test>
    Public Sub ReturnFilePlainAndZippedIsCheckedLoadedAndBackedUp()
        For Each zipped As Boolean In {False, True}
            Dim name As String = TestDb.Unique("ret")
            ' The two amounts, 100.50 + 20.25 = 120.75, match the TOT line's count 2 and total
            ' 120.75, so this file balances and should load with no message.
            Dim text As String = ReturnLine("1", "100.50") & vbCrLf & ReturnLine("2", "20.25") & vbCrLf & "TOT|x|2|120.75|a|b|c" & vbCrLf & "END|" & vbCrLf
            ' The zipped run stores one .dat entry, and the loaded rows carry the entry's name
            ' (name.dat). The plain run keeps name.txt.
            Dim path As String = IO.Path.Combine(Folder("ReturnFiles"), name & If(zipped, ".zip", ".txt"))
            If zipped Then
                Using z As New Ionic.Zip.ZipFile
                    z.AddEntry(name & ".dat", text)
                    z.Save(path)
                End Using
            Else
                IO.File.WriteAllText(path, text)
            End If
            Assert.IsEmpty(UploadReturn(path))
            Dim t = TestDb.Table("SELECT F09 FROM tblReturns WHERE tFileName = @p0 ORDER BY F09", name & If(zipped, ".dat", ".txt"))
            ' F09 is sorted as text, so "100.50" comes before "20.25" even though it is the larger
            ' amount.
            Assert.AreEqual({"100.50", "20.25"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
            ' The uploaded file itself (the .zip, not its entry) moves to IncomingFiles\Backup and
            ' is gone from ReturnFiles.
            Assert.IsTrue(IO.File.Exists(IO.Path.Combine(Folder("IncomingFiles"), "Backup", IO.Path.GetFileName(path))))
            Assert.IsFalse(IO.File.Exists(path))
        Next
        ' A file whose totals do not balance is not loaded and is logged.
        Dim bad As String = IO.Path.Combine(Folder("ReturnFiles"), TestDb.Unique("bad") & ".txt")
        ' One line of 5.00 against a TOT total of 6.00 makes the totals disagree.
        IO.File.WriteAllText(bad, ReturnLine("1", "5.00") & vbCrLf & "TOT|x|1|6.00|a|b|c" & vbCrLf & "END|" & vbCrLf)
        StringAssert.Contains("could not be verified", UploadReturn(bad).Single)
        StringAssert.Contains(bad & " did not balance", IO.File.ReadAllText(IO.Path.Combine(Folder("IncomingFiles"), "ReturnLog.txt")))
    End Sub

    ''' <summary>
    ''' One 2009 tariff with the given code, discipline and NHRPL amount, units 1 and all rule keys
    ''' 0, the same shape frmAddTariff saves for a new tariff.
    ''' </summary>
    Private Shared Sub Tariff(ByVal code As String, ByVal type As String, ByVal rate As Decimal)
        TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, dInActiveDate, tTariffFeeStructure, tTafiffPriceStructure, FK_id_Dicipline, nTariffNHRPLAmt, " &
                    "fUnits, fMod, fHosp, fTooth, fGender, fAge, fPay, fSensitive, fCharge, fk_id_rule, fk_itteration, fk_id_Drule, fk_Ditteration, fk_id_Hrule, fk_Hitteration, fMeds) " &
                    "VALUES (@p0, 'rates test', 1, '2009-01-01', '2009-12-31', 'F', 'P', @p1, @p2, 'N', 'N', 'N', 'Y', 'N', 'N', 'Y', 'N', 'N', 0, 0, 0, 0, 0, 0, 'N')", code, type, rate)
    End Sub

    <Test>
    Public Sub RatesSpreadsheetUpdatesAndAddsTariffsOfThePracticeType()
        Dim code1 As String = CStr(Rnd.Next(10000000, 99999999)), code2 As String = CStr(Rnd.Next(10000000, 99999999)), type As String = TestDb.Unique("p")
        Dim code3 As String = CStr(Rnd.Next(10000000, 99999999))
        Tariff(code1, type, 10)
        ' code2 exists only under "other". The code2 row of this type found at the end is
        ' therefore the one record added, and it carries the 2009-12-31 end date of the "other"
        ' tariff.
        Tariff(code2, "other", 20)
        Tariff(code3, type, 35)
        Dim file As String = IO.Path.Combine(Folder("IncomingFiles"), TestDb.Unique("rates") & ".xlsx")
        Using wb As New ClosedXML.Excel.XLWorkbook
            ' The Notes sheet comes before Sheet1, and row 1 holds a title above the header in row
            ' 2, so the rates start in row 3.
            wb.Worksheets.Add("Notes")
            Dim s = wb.Worksheets.Add("Sheet1")
            s.Cell(1, 1).Value = "Rates" : s.Cell(2, 1).Value = "Code" : s.Cell(2, 2).Value = "Rate" : s.Cell(2, 3).Value = "Units"
            s.Cell(3, 1).Value = code1 : s.Cell(3, 2).Value = 123.45 : s.Cell(3, 3).Value = 2
            s.Cell(4, 1).Value = code2 : s.Cell(4, 2).Value = 50
            ' This second code2 line with rate 0 leaves neither a second code2 row nor a zero
            ' amount.
            s.Cell(5, 1).Value = code2 : s.Cell(5, 2).Value = 0
            ' Blank units keep a tariff's units; a code in no tariff at all is passed over.
            s.Cell(6, 1).Value = code3 : s.Cell(6, 2).Value = 30
            s.Cell(7, 1).Value = TestDb.Unique("") : s.Cell(7, 2).Value = 40
            wb.SaveAs(file)
        End Using
        ' Tariffs > Add / Copy > Import rates...
        main.tsmiAddTariff.PerformClick()
        Using a = main.MdiChildren.OfType(Of TariffDll.frmAddTariff).Last
            ' btnImport opens frmImportRates with Show, not as an MDI child, so it is looked up in
            ' Application.OpenForms.
            a.btnImport.PerformClick()
        End Using
        Using f = Application.OpenForms.OfType(Of frmImportRates).Last, d As New Dialogs(DialogResult.OK)
            f.TextBox1.Text = file : f.TextBox2.Text = type : f.TextBox3.Text = "2" : f.TextBox5.Text = "3"
            f.Button1.PerformClick()
            ' The added record is code2; the two modified are code1 and code3. The text is matched
            ' exactly, including the two spaces around the dash.
            Assert.AreEqual("1 records added  -  and 2 records modified", d.Messages.Single)
        End Using
        ' Ordering by amount gives 30, 50, 123.45, so rows 0, 1 and 2 are code3, code2 and code1.
        Dim t = TestDb.Table("SELECT tTariffCode, nTariffNHRPLAmt, nTariffUnit, dInActiveDate FROM tblTariff WHERE FK_id_Dicipline = @p0 ORDER BY nTariffNHRPLAmt", type)
        Assert.AreEqual(3, t.Rows.Count)
        ' code3 keeps its unit 1 because its units cell is blank; code1 takes 2 from column 3.
        Assert.AreEqual({code3, "30.00", "1.00"}, {t.Rows(0)(0), CDec(t.Rows(0)(1)).ToString("0.00"), CDec(t.Rows(0)(2)).ToString("0.00")})
        Assert.AreEqual({code2, "50.00", "1.00", "2009-12-31"}, {t.Rows(1)(0), CDec(t.Rows(1)(1)).ToString("0.00"), CDec(t.Rows(1)(2)).ToString("0.00"), CDate(t.Rows(1)(3)).ToString("yyyy-MM-dd")})
        Assert.AreEqual({code1, "123.45", "2.00"}, {t.Rows(2)(0), CDec(t.Rows(2)(1)).ToString("0.00"), CDec(t.Rows(2)(2)).ToString("0.00")})
    End Sub

    <Test>
    Public Sub GeneralClaimFileImportsAsTheTypesNextBatch()
        ' The defaults row gives scheme 7 and last batch 41. The import should use batch mark &
        ' "42": the indicator followed by the last batch number plus one.
        Dim type As String = TestDb.Unique("imp"), mark As String = TestDb.Unique("G")
        TestDb.Exec("INSERT INTO tblGenDefaults (tImpType, nSchemeNo, nLastBatchNo, tImpConv_Account, tImpConv_Practice, tImpConv_RefPractice, tImpConv_MemberNo, tImpConv_BatchNo, tExcelloIndicator) " &
                    "VALUES (@p0, 7, 41, 'Acc', 'Prac', 'RefPrac', 'MemNo', 'Ref', @p1)", type, mark)
        Dim file As String = IO.Path.Combine(Folder("IncomingFiles"), type & ".txt")
        ' Account A1 has two lines, 100.00 + 50.50 = 150.50, dated 2 and 1 March. A2 has one line
        ' of 75.00. That makes 2 claims with 3 lines.
        IO.File.WriteAllLines(file, {"Acc|Prac|MemNo|tDepNo|dServIn|tTariffCode|nUnits|tToothNo|tLineAmt",
                                     "A1|0012345|M77|1|2026-03-02|8101|1|11|100.00", "A1|0012345|M77|1|2026-03-01|8109|2||50.50", "A2|0054321|M88|2|2026-03-05|8101|1|21|75.00"})
        main.ts_GenImport.PerformClick()
        Using f = main.MdiChildren.OfType(Of frmUpload).Last, d As New Dialogs(DialogResult.OK)
            ' FindStringExact returns -1 when the type is missing, which leaves nothing selected.
            f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact(type)
            f.TextBox1.Text = file
            f.Button1.PerformClick()
            Assert.AreEqual("2 claims with 3 lines imported as batch " & mark & "42", d.Messages.Single)
        End Using
        ' The import leaves the batch number in G.varBatchNo and stores 42 as the type's new last
        ' batch.
        Assert.AreEqual(mark & "42", RenvaTro.G.varBatchNo)
        Assert.AreEqual(42, CInt(TestDb.Scalar("SELECT nLastBatchNo FROM tblGenDefaults WHERE tImpType = @p0", type)))
        Dim h = TestDb.Table("SELECT id, tClaimNo, tPracticeNo, tMemberNo, FK_SchemeID, nTotAmt, dServIn FROM tblClaimHeader WHERE tBatchNo = @p0 AND ImportBatchDescriptor = @p0 ORDER BY tClaimNo", mark & "42")
        Assert.AreEqual(2, h.Rows.Count)
        ' Claim A1 takes its claim number from the account column, scheme 7 from the defaults, the
        ' total 150.50 from its lines and dServIn from its earlier date, 1 March.
        Assert.AreEqual({"A1", "0012345", "M77", "7", "150.50", "2026-03-01"}, {h.Rows(0)(1), h.Rows(0)(2), h.Rows(0)(3), CStr(h.Rows(0)(4)), CDec(h.Rows(0)(5)).ToString("0.00"), CDate(h.Rows(0)(6)).ToString("yyyy-MM-dd")})
        Dim l = TestDb.Table("SELECT nLineNo, tTariffCode, nUnits, tToothNo FROM tblClaimDetail WHERE FK_HeaderID = @p0 AND ImportBatchDescriptor = @p1 ORDER BY nLineNo", h.Rows(0)(0), mark & "42")
        Assert.AreEqual({"1 8101 1 11", "2 8109 2 "}, l.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & CInt(r(2)) & " " & RenvaTro_Class.MNS(r(3))).ToArray)
        Assert.AreEqual(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblClaimDetail WHERE FK_HeaderID = @p0", h.Rows(1)(0))))
    End Sub

    <Test>
    Public Sub ClaimSummaryJoinsErrorCodesAndSummarisesClaimsWithProgressOnItsWindow()
        ' Rnd.Next(3650) adds 0 to 3649 days, so the date falls between 1990 and 1999.
        Dim day As Date = New Date(1990, 1, 1).AddDays(Rnd.Next(3650))
        Dim prac As String = CStr(Rnd.Next(1000000, 9999999)), mem As String = TestDb.Unique("")
        Dim hid As Long = CLng(TestDb.Scalar("INSERT INTO tblClaimHeader (tMemberNo, tPracticeNo, FK_SchemeID) VALUES (@p0, @p1, 3); SELECT SCOPE_IDENTITY()", mem, prac))
        Dim ids = {"8101", "8109"}.Select(Function(c) CLng(TestDb.Scalar("INSERT INTO tblClaimDetail (FK_HeaderID, tDepNo, dServIn, tTariffCode, tLineAmt) VALUES (@p0, 1, @p1, @p2, 10); SELECT SCOPE_IDENTITY()", hid, day, c))).ToArray
        ' Both error codes go on the first (8101) line only.
        For Each code As String In {"E1", "E2"}
            TestDb.Exec("INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_ClaimDetailID, tErrCode) VALUES (@p0, @p1, @p2)", hid, ids(0), code)
        Next
        main.ClaimSummaryToolStripMenuItem.PerformClick()
        Using f = Application.OpenForms.OfType(Of ClaimSummaryMaker).Last, d As New Dialogs(DialogResult.OK)
            f.Button1.PerformClick()
            StringAssert.StartsWith("Record 0 of ", f.Label5.Text)
            Dim codes As String = CStr(TestDb.Scalar("SELECT ErrorCodeString FROM WH.ErrorString WHERE FK_ClaimHeaderID = @p0 AND FK_ClaimDetailID = @p1", hid, ids(0)))
            ' Codes are joined with "|" and a trailing "|", in either order.
            Assert.IsTrue(codes = "E1|E2|" OrElse codes = "E2|E1|", codes)
            ' A second run finds every line joined already, and a date range with no claims summarises nothing.
            f.Button1.PerformClick()
            ' On the second run nothing is left to join, so the last two messages report 0 records
            ' and "Done".
            Assert.AreEqual({"Dataset loaded with 0 records", "Done"}, d.Messages.Skip(d.Messages.Count - 2))
            ' 1 Jan 1901 to 1 Jan 1901 holds no claims, yet the summary still ends on "Done".
            f.DateTimePicker1.Value = #1/1/1901# : f.DateTimePicker2.Value = #1/1/1901#
            f.Button2.PerformClick()
            Assert.AreEqual("Done", f.Label1.Text)
            f.DateTimePicker1.Value = day : f.DateTimePicker2.Value = day
            f.Button2.PerformClick()
            Assert.AreEqual("Done", f.Label1.Text)
        End Using
        Dim s = TestDb.Table("SELECT ClaimID, FK_ClaimDetailID, InstanceNo, ErrorCodes, TariffCode FROM WH.ClaimSummary WHERE FK_ClaimHeaderID = @p0 ORDER BY FK_ClaimDetailID", hid)
        ' Practice, member, "-1", year and three-digit day of year. Practice 1234567, member M and
        ' 5 Feb 1995 give "1234567M-11995036".
        Dim claimID As String = prac & mem & "-1" & day.Year & day.DayOfYear.ToString("000")
        ' Both lines get instance 0. Only 8101's error string has length 6, the length of
        ' "E1|E2|".
        Assert.AreEqual({claimID & " 0 8101 True", claimID & " 0 8109 False"}, s.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(2) & " " & r(4) & " " & (RenvaTro_Class.MNS(r(3)).Length = 6)).ToArray)
        ' A later run numbers the claim's lines after its highest instance, whatever order the instances were stored in.
        TestDb.Exec("INSERT INTO WH.ClaimSummary (ClaimID, FK_ClaimHeaderID, InstanceNo) VALUES (@p0, @p1, 2); INSERT INTO WH.ClaimSummary (ClaimID, FK_ClaimHeaderID, InstanceNo) VALUES (@p0, @p1, 1)", claimID, hid)
        main.ClaimSummaryToolStripMenuItem.PerformClick()
        Using f = Application.OpenForms.OfType(Of ClaimSummaryMaker).Last, d As New Dialogs(DialogResult.OK)
            f.DateTimePicker1.Value = day : f.DateTimePicker2.Value = day
            f.Button2.PerformClick()
        End Using
        ' The stored instances are 2 then 1, so the highest is 2 and both of the claim's lines get
        ' instance 3: a count of 2.
        Assert.AreEqual(2, CInt(TestDb.Scalar("SELECT COUNT(*) FROM WH.ClaimSummary WHERE FK_ClaimHeaderID = @p0 AND InstanceNo = 3", hid)))
    End Sub

    <Test>
    Public Sub SameClaimDuplicationsMarkARepeatOfTheSameCodesSingleAndOfOtherCodesMulti()
        Dim same As String = TestDb.Unique("C"), other As String = TestDb.Unique("C")
        ' Marking once-off claims with no summary rows marks nothing.
        TestDb.Exec("DELETE FROM WH.ClaimSummary")
        main.ClaimSummaryToolStripMenuItem.PerformClick()
        Using f = Application.OpenForms.OfType(Of ClaimSummaryMaker).Last
            ' Button3 runs here on an emptied summary table and must neither fail nor mark
            ' anything.
            f.Button3.PerformClick()
        End Using
        ' Rows read "claim header tariff". The "same" claim repeats codes A and B on header 2; the
        ' "other" claim has C and D on header 2. Header 1 is the first occurrence in each.
        For Each r As String In {same & " 1 A", same & " 1 B", same & " 2 A", same & " 2 B", other & " 1 A", other & " 1 B", other & " 2 C", other & " 2 D"}
            TestDb.Exec("INSERT INTO WH.ClaimSummary (ClaimID, FK_ClaimHeaderID, TariffCode, InstanceNo) VALUES (@p0, @p1, @p2, 0)", r.Split(" "c)(0), CLng(r.Split(" "c)(1)), r.Split(" "c)(2))
        Next
        main.ClaimSummaryToolStripMenuItem.PerformClick()
        Using f = Application.OpenForms.OfType(Of ClaimSummaryMaker).Last, d As New Dialogs(DialogResult.OK)
            f.Button4.PerformClick()
            Assert.AreEqual("Done", d.Messages.Single)
        End Using
        Dim marks = TestDb.Table("SELECT DISTINCT ClaimID, FK_ClaimHeaderID, ExcludeType FROM WH.ClaimSummary WHERE ClaimID IN (@p0, @p1) AND ExcludeType IS NOT NULL", same, other)
        ' DISTINCT collapses each header's rows to one. Only header 2 is marked: SingleRep for the
        ' same codes, MultiRep for other codes. AreEquivalent ignores order.
        CollectionAssert.AreEquivalent({same & " 2 SingleRep", other & " 2 MultiRep"}, marks.AsEnumerable.Select(Function(r) r(0) & " " & r(1) & " " & r(2)))
    End Sub

    Private Shared Function NewMember() As Long
        ' Gives 9- or 10-digit ids, from 100000000 to 2147483646.
        Return Rnd.Next(100000000, Integer.MaxValue)
    End Function

    Private Shared Function PA(ByVal mem As Long, ByVal day As Date, ByVal units As Integer, ByVal tooth As String) As Long
        ' PA_Number and FK_MemberDetailID are both the member; the tariff is 8101 and the status
        ' starts as Open.
        Return CLng(TestDb.Scalar("INSERT INTO tblPADetail (PA_Number, FK_MemberDetailID, dServIn, tTariffCode, nUnits, tToothNo, bErr, tStatus) VALUES (@p0, @p0, @p1, '8101', @p2, @p3, '', 'Open'); SELECT SCOPE_IDENTITY()", mem, day, units, tooth))
    End Function

    Private Shared Function Claim(ByVal mem As Long, ByVal day As Date, ByVal units As Integer, ByVal tooth As String) As Long
        ' All claim lines hang off header 1; only member, date, units and tooth vary.
        Return CLng(TestDb.Scalar("INSERT INTO tblClaimDetail (FK_HeaderID, FK_MemberDetailID, dServIn, tTariffCode, nUnits, tToothNo) VALUES (1, @p0, @p1, '8101', @p2, @p3); SELECT SCOPE_IDENTITY()", mem, day, units, tooth))
    End Function

    Private Shared Function Status(ByVal id As Long) As String
        Return CStr(TestDb.Scalar("SELECT tStatus FROM tblPADetail WHERE id = @p0", id))
    End Function

    Private Shared Function Links(ByVal id As Long) As Long()
        Return TestDb.Table("SELECT FK_ClaimDetailID FROM tblPALink WHERE FK_PADetailID = @p0 ORDER BY FK_ClaimDetailID", id).Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))).ToArray
    End Function

    Private Sub LinkToClaims()
        Using d As New Dialogs(DialogResult.OK)
            main.LinkPAToolStripMenuItem.PerformClick()
            ' LinkPA must show exactly this one message and leave its progress bar on the main
            ' window full.
            Assert.AreEqual({"Tables have been updated"}, d.Messages.ToArray)
        End Using
        Assert.AreEqual(main.ProgressBar1.Maximum, main.ProgressBar1.Value)
    End Sub

    <Test>
    Public Sub LinkToClaimsLinksPALinesThatHaveClaims()
        Dim m1 As Long = NewMember(), m2 As Long = NewMember()
        ' The claim is 2 days after the PA, for the same member and tooth 11.
        Dim withClaim As Long = PA(m1, Today.AddDays(-5), 1, "11")
        Dim c As Long = Claim(m1, Today.AddDays(-3), 1, "11")
        Dim without As Long = PA(m2, Today.AddDays(-5), 1, "11")
        LinkToClaims()
        Assert.AreEqual("Used", Status(withClaim))
        Assert.AreEqual({c}, Links(withClaim))
        Assert.AreEqual("Open", Status(without))
        Assert.IsEmpty(Links(without))
    End Sub

    ''' <summary>The rules LinkPA rests on: the 30-day window, units used, tooth match, ageing.</summary>
    <Test>
    Public Sub LinkToClaimsRules()
        Dim m = Enumerable.Range(0, 7).Select(Function(i) NewMember()).ToArray
        Dim d0 As Date = Today.AddDays(-10)
        ' 30 days after the PA date count, 31 do not; a claim before it does not.
        Dim window As Long = PA(m(0), d0.AddDays(-40), 5, Nothing)
        Dim inWin = Claim(m(0), d0.AddDays(-10), 1, Nothing), out1 = Claim(m(0), d0.AddDays(-9), 1, Nothing), out2 = Claim(m(0), d0.AddDays(-41), 1, Nothing)
        ' Units: claims link while PA units remain; Used when the claims' units reach them.
        Dim units3 As Long = PA(m(1), d0, 3, Nothing)
        Dim u1 = Claim(m(1), d0, 1, Nothing), u2 = Claim(m(1), d0.AddDays(1), 2, Nothing)
        Dim units1 As Long = PA(m(2), d0, 1, Nothing)
        Dim v1 = Claim(m(2), d0, 1, Nothing), v2 = Claim(m(2), d0.AddDays(1), 1, Nothing)
        ' Teeth: a claim whose teeth are all in the PA's list links; one with another tooth, even before a listed one, or
        ' any tooth against a PA with none, does not.
        Dim teeth As Long = PA(m(3), d0, 5, "11, 12")
        Dim t1 = Claim(m(3), d0, 1, "12"), t2 = Claim(m(3), d0, 1, "21")
        Claim(m(3), d0, 1, "21, 12")
        Dim noTooth As Long = PA(m(4), d0, 5, Nothing)
        Claim(m(4), d0, 1, "11")
        ' Ageing: a PA over 30 days old with claims but no link is OpenOld, over 120 days Stale; with no claims it stays Open.
        Dim old50 As Long = PA(m(5), Today.AddDays(-50), 1, "11"), old130 As Long = PA(m(6), Today.AddDays(-130), 1, "11")
        Claim(m(5), Today.AddDays(-45), 1, "31")
        Claim(m(6), Today.AddDays(-125), 1, "31")
        Dim oldNone As Long = PA(NewMember(), Today.AddDays(-50), 1, "11")
        LinkToClaims()
        Assert.AreEqual({"Linked", "Used", "Used", "Linked", "Open", "OpenOld", "Stale", "Open"},
                        {Status(window), Status(units3), Status(units1), Status(teeth), Status(noTooth), Status(old50), Status(old130), Status(oldNone)})
        Assert.AreEqual({inWin}, Links(window))
        Assert.AreEqual({u1, u2}, Links(units3))
        Assert.AreEqual({v1}, Links(units1))
        Assert.AreEqual({t1}, Links(teeth))
        Assert.IsEmpty(Links(noTooth))
    End Sub

    <Test>
    Public Sub SetOrthoStatusExpiresOnlyPassedEndDates()
        Dim auth As String = TestDb.Unique("o")
        ' Same authorisation on two rows, one that ended yesterday and one ending in 30 days.
        For Each dateTo As Date In {Today.AddDays(-1), Today.AddDays(30)}
            TestDb.Exec("INSERT INTO tblMemOrthodontics (FK_MemberID, FK_DependantID, FK_MHCPID, tAuth, dDateFrom, dDateTo) VALUES (1, 1, 1, @p0, @p1, @p2)", auth, Today.AddYears(-1), dateTo)
        Next
        Using d As New Dialogs(DialogResult.OK)
            main.SetOrthoStatusToolStripMenuItem.PerformClick()
            StringAssert.StartsWith("SQL Server updated successfully", d.Messages.Single)
        End Using
        Dim t = TestDb.Table("SELECT tStatus, tStatusDate FROM tblMemOrthodontics WHERE tAuth = @p0 ORDER BY dDateTo", auth)
        ' Rows are ordered by dDateTo. The passed row is Expired with today's status date; the
        ' future row's status stays null.
        Assert.AreEqual("Expired", t.Rows(0)(0))
        Assert.AreEqual(Today, CDate(t.Rows(0)(1)).Date)
        Assert.IsTrue(IsDBNull(t.Rows(1)(0)))
    End Sub
End Class
