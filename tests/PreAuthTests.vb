''' <summary>Claims Management > PreAuth > Manage: capture and maintain PAs, and what "Link to claims" does with them.</summary>
<TestFixture>
Public Class PreAuthTests
    ''' <summary>
    ''' The main program window is shared by every test in the fixture; it is created once in Start
    ''' and disposed in Stop, and the Manage forms open as MDI children of it.
    ''' </summary>
    Private main As RENVATRO_Main

    <OneTimeSetUp>
    Public Sub Start()
        ' The program is started and logged in once per fixture, so tests run against the same
        ' window and session and may see each other's leftover MDI children.
        main = Dialogs.StartProgram("admin", "admin")
    End Sub

    <OneTimeTearDown>
    Public Sub [Stop]()
        main.Dispose()
    End Sub

    ''' <summary>A member with dependants 0 and 1; returns the member number and the dependants' ids.</summary>
    Private Shared Function NewMember(ByRef deps() As Long) As String
        ' The member number comes from TestDb.Unique, so the lookup of the new member's id below
        ' can match only this row.
        Dim no As String = TestDb.Unique("M")
        TestDb.Exec("INSERT INTO tblMemScheme (FK_SchemeID, tMemNumber, tMM_Surname) VALUES (1, @p0, 'Tooth')", no)
        Dim id As Long = CLng(TestDb.Scalar("SELECT id FROM tblMemScheme WHERE tMemNumber = @p0", no))
        For Each dep As Integer In {0, 1}
            ' The dependants are stored with nDepId 0 and 1, and their names are "Dep0" and
            ' "Dep1". Later assertions expect the name "Dep1 Tooth" for dependant 1.
            TestDb.Exec("INSERT INTO tblMemDetails (FK_MemberID, nDepId, tNames, tSurname) VALUES (@p0, @p1, @p2, 'Tooth')", id, dep, "Dep" & dep)
        Next
        ' Ordering by nDepId makes deps(0) the id of dependant 0 and deps(1) the id of dependant
        ' 1, which AddLine passes as the dependant combo value.
        deps = TestDb.Table("SELECT id FROM tblMemDetails WHERE FK_MemberID = @p0 ORDER BY nDepId", id).Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))).ToArray
        Return no
    End Function

    ''' <summary>Opens Manage from the menu for the member and captures a PA header.</summary>
    Private Function OpenWithNewPA(ByVal memberNo As String) As iTooth_PreAuth.AppMainForm
        main.ManagePAToolStripMenuItem.PerformClick()
        Application.DoEvents()
        ' Last takes the newest AppMainForm among the MDI children, which is the one this menu
        ' click just opened.
        Dim f = main.MdiChildren.OfType(Of iTooth_PreAuth.AppMainForm).Last
        f.txtMemberNo.Text = memberNo
        ' The member is found before the header fields are filled and New PA is clicked, so the
        ' new header carries REF1 and 1234567. The first test reads these back from tblPAHeader.
        f.btnFind.PerformClick()
        f.txtClaimNo.Text = "REF1"
        f.txtPracNo.Text = "1234567"
        f.btnNewPA.PerformClick()
        Return f
    End Function

    Private Shared Sub AddLine(ByVal f As iTooth_PreAuth.AppMainForm, ByVal dep As Long, ByVal tariff As String, ByVal teeth As String, ByVal units As String, ByVal serv As Date)
        f.cboDependant.SelectedValue = dep
        f.txtTariff.Text = tariff : f.txtTeeth.Text = teeth : f.txtUnits.Text = units : f.dtpService.Value = serv
        f.btnAddLine.PerformClick()
    End Sub

    <Test>
    Public Sub CapturePAWithTwoLinesAndReadThemBack()
        Dim deps() As Long = Nothing
        Dim no As String = NewMember(deps)
        Using f = OpenWithNewPA(no)
            AddLine(f, deps(0), "8101", "11, 12", "2", #3/1/2025#)
            AddLine(f, deps(1), "8102", "", "1", #3/2/2025#)
            ' A second New PA click creates an empty second header and selects it. That is why the
            ' grid shows 2 PAs and 0 lines.
            f.btnNewPA.PerformClick()
            Assert.AreEqual({2, 0}, {f.dgvPA.Rows.Count, f.dgvLines.Rows.Count}, "the second PA, without lines, picked")
            ' Moving the current cell to row 0 switches the lines grid back to the first PA, so
            ' its two tariffs should appear.
            f.dgvPA.CurrentCell = f.dgvPA.Rows(0).Cells("tClaimNo")
            Assert.AreEqual("REF1", f.dgvPA.CurrentCell.Value)
            Assert.AreEqual({"8101", "8102"}, f.dgvLines.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("tTariffCode").Value).ToArray)
        End Using
        ' Ordering by PA_Number makes row 0 the first PA, which is the one with lines.
        Dim h = TestDb.Table("SELECT PA_Number, tClaimNo, tTreatingPracNo, FK_SchemeID, tLastUser, dLastUpdate FROM tblPAHeader WHERE tMemberNo = @p0 ORDER BY PA_Number", no)
        Assert.AreEqual(2, h.Rows.Count)
        Assert.AreEqual("REF1", h.Rows(0)("tClaimNo"))
        Assert.AreEqual("1234567", h.Rows(0)("tTreatingPracNo"))
        Assert.AreEqual(1L, CLng(h.Rows(0)("FK_SchemeID")))
        ' Only the presence of tLastUser is checked, not its value.
        Assert.IsFalse(IsDBNull(h.Rows(0)("tLastUser")))
        Dim l = TestDb.Table("SELECT FK_MemberDetailID, nLineNo, tDepNo, tDepName, tTariffCode, tToothNo, nUnits, dServIn, bErr, tStatus FROM tblPADetail WHERE PA_Number = @p0 ORDER BY nLineNo", h.Rows(0)("PA_Number"))
        Assert.AreEqual(2, l.Rows.Count)
        Assert.AreEqual(deps(0), CLng(l.Rows(0)("FK_MemberDetailID")))
        Assert.AreEqual("8101", l.Rows(0)("tTariffCode"))
        Assert.AreEqual("11, 12", l.Rows(0)("tToothNo"))
        Assert.AreEqual(2D, l.Rows(0)("nUnits"))
        Assert.AreEqual(#3/1/2025#, l.Rows(0)("dServIn"))
        Assert.AreEqual("Open", l.Rows(0)("tStatus"))
        Assert.AreEqual("", l.Rows(0)("bErr"))
        Assert.AreEqual(deps(1), CLng(l.Rows(1)("FK_MemberDetailID")))
        ' tDepNo holds the dependant number as text, and tDepName joins the dependant's names and
        ' surname.
        Assert.AreEqual("1", l.Rows(1)("tDepNo"))
        Assert.AreEqual("Dep1 Tooth", l.Rows(1)("tDepName"))
        Assert.AreEqual("", l.Rows(1)("tToothNo"))
        ' Line numbers run 1, 2 within the PA, across different dependants.
        Assert.AreEqual(2L, CLng(l.Rows(1)("nLineNo")))
    End Sub

    <Test>
    Public Sub ListChangeAndCancelLines()
        Dim deps() As Long = Nothing
        Dim no As String = NewMember(deps)
        Using f = OpenWithNewPA(no)
            AddLine(f, deps(0), "8101", "11", "1", Today)
            AddLine(f, deps(0), "8109", "", "1", Today)
            ' The edited units persist only after Save Lines. The Dialogs instance answers OK to
            ' the dialog that the save raises.
            TypeIn(f.dgvLines, 0, "nUnits", "3")
            Using d As New Dialogs(DialogResult.OK)
                f.btnSaveLines.PerformClick()
            End Using
            f.dgvLines.CurrentCell = f.dgvLines.Rows(1).Cells("tTariffCode")
            ' Cancelling keeps the line. The reopened form still lists both lines, with the second
            ' marked Cancelled.
            f.btnCancelLine.PerformClick()
        End Using
        ' A fresh form opened by MemberNo reloads from the database, so what it shows proves the
        ' save and the cancel persisted.
        Using f As New iTooth_PreAuth.AppMainForm With {.MemberNo = no}
            f.Show()
            Assert.AreEqual(1, f.dgvPA.Rows.Count)
            Dim rows = f.dgvLines.Rows.Cast(Of DataGridViewRow)
            Assert.AreEqual({"3.00", "1.00"}, rows.Select(Function(r) r.Cells("nUnits").FormattedValue).ToArray)
            Assert.AreEqual({"Open", "Cancelled"}, rows.Select(Function(r) r.Cells("tStatus").Value).ToArray)
        End Using
    End Sub

    <Test>
    Public Sub CapturedLineIsLinkedToAMatchingClaim()
        Dim deps() As Long = Nothing
        Dim no As String = NewMember(deps)
        ' The unique tariff keeps the link run from matching lines or claims made by other tests.
        Dim tariff As String = TestDb.Unique("")
        Dim serv As Date = Today.AddDays(-5)
        Using f = OpenWithNewPA(no)
            AddLine(f, deps(1), tariff, "11, 12", "2", serv)
            AddLine(f, deps(1), tariff, "12", "1", serv)
            f.dgvLines.CurrentCell = f.dgvLines.Rows(1).Cells("tTariffCode")
            ' The second line has the same dependant, tariff and date and covers tooth 12. After
            ' it is cancelled, only the first line should be linked.
            f.btnCancelLine.PerformClick()
        End Using
        Dim lines = TestDb.Table("SELECT d.id FROM tblPADetail d INNER JOIN tblPAHeader h ON h.PA_Number = d.PA_Number WHERE h.tMemberNo = @p0 ORDER BY d.nLineNo", no)
        TestDb.Exec("INSERT INTO tblClaimHeader (tMemberNo, tClaimNo) VALUES (@p0, 'C1')", no)
        Dim header As Long = CLng(TestDb.Scalar("SELECT id FROM tblClaimHeader WHERE tMemberNo = @p0", no))
        TestDb.Exec("INSERT INTO tblClaimDetail (FK_HeaderID, FK_MemberDetailID, tTariffCode, dServIn, nUnits, tToothNo) VALUES (@p0, @p1, @p2, @p3, 2, '12')", header, deps(1), tariff, serv.AddDays(3))
        Dim claim As Long = CLng(TestDb.Scalar("SELECT id FROM tblClaimDetail WHERE FK_HeaderID = @p0", header))
        Using d As New Dialogs(DialogResult.OK)
            main.LinkPAToolStripMenuItem.PerformClick()
            ' The link run reports exactly one message.
            Assert.AreEqual("Tables have been updated", d.Messages.Single)
        End Using
        Dim link = TestDb.Table("SELECT FK_PADetailID, FK_HeaderID, nUnits FROM tblPALink WHERE FK_ClaimDetailID = @p0", claim)
        ' There is exactly one link row for the claim, so the cancelled line was not linked even
        ' though its tariff and tooth match.
        Assert.AreEqual(1, link.Rows.Count)
        Assert.AreEqual(CLng(lines.Rows(0)("id")), CLng(link.Rows(0)("FK_PADetailID")))
        Assert.AreEqual(header, CLng(link.Rows(0)("FK_HeaderID")))
        ' Linking changes the first line's status from Open to Used, while the cancelled line
        ' stays Cancelled.
        Assert.AreEqual("Used", TestDb.Scalar("SELECT tStatus FROM tblPADetail WHERE id = @p0", lines.Rows(0)("id")))
        Assert.AreEqual("Cancelled", TestDb.Scalar("SELECT tStatus FROM tblPADetail WHERE id = @p0", lines.Rows(1)("id")))
    End Sub
End Class
