''' <summary>Heath Care Professionals, Tariffs and Administration > Manage Modifier Codes, from the menu.</summary>
<TestFixture>
Public Class ProvidersTariffsTests
    ''' <summary>
    ''' The one main window all tests in this fixture share; each screen opens from its menu as an
    ''' MDI child of it.
    ''' </summary>
    Private main As RENVATRO_Main

    <OneTimeSetUp>
    Public Sub Start()
        ' Logs in once for the whole fixture, so no test may rely on a freshly started main
        ' window.
        main = Dialogs.StartProgram("admin", "admin")
    End Sub

    <OneTimeTearDown>
    Public Sub [Stop]()
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks the menu item and lets DoEvents run the message loop so the handler's form is created
    ''' and registered, then returns the newest MDI child of the wanted type; Last matters when an
    ''' earlier form of that type is still open.
    ''' </summary>
    Private Function Open(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        item.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of T).Last
    End Function

    ''' <summary>
    ''' Wraps one button click in a Dialogs scope built with OK and the given input, empty by
    ''' default; the tests pass input for clicks that ask something, such as the practice number at
    ''' btnNew.
    ''' </summary>
    Private Shared Sub Click(ByVal b As Button, Optional ByVal input As String = "")
        Using d As New Dialogs(DialogResult.OK, input)
            b.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Inserts one tariff for the 2024 period with price structure P, fMod Y and rule 5; only code,
    ''' fee structure, discipline and NHRPL amount vary, and the copy test checks that the fixed
    ''' values carry over.
    ''' </summary>
    Private Shared Function NewTariff(ByVal code As String, ByVal disc As String, ByVal fee As String, ByVal amount As Decimal) As Integer
        Return TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc, nTariffUnit, dActiveDate, dInActiveDate, tTariffFeeStructure, tTafiffPriceStructure, FK_id_Dicipline, " & _
            "nTariffNHRPLAmt, fMod, fk_id_rule) VALUES (@p0, 'Exam', 1, '2024-01-01', '2024-12-31', @p1, 'P', @p2, @p3, 'Y', 5)", code, fee, disc, amount)
    End Function

    <Test>
    Public Sub ListAllHCPIsViewOnly()
        Dim prac As String = TestDb.Unique("").Substring(0, 7)
        TestDb.Exec("INSERT INTO tblMHCP (nPracNo, tSurname) VALUES (@p0, 'Viewed')", prac)
        Using f = Open(Of HCPdll.frmHCPMainGrid)(main.tsi_ListAllHCP)
            ' The list-all menu opens the same grid form as Manage Providers, told apart by its
            ' Tag, and every check below shows that it only displays.
            Assert.AreEqual("ViewOnly", f.Tag)
            Assert.IsTrue(f.DsClaims.tblMHCP.Any(Function(r) CStr(r("nPracNo")) = prac))
            Assert.IsTrue(f.txtSurname.ReadOnly)
            Assert.IsTrue(f.txtPracNo.ReadOnly)
            Assert.IsTrue(f.DataGridView1.ReadOnly)
            Assert.IsFalse(f.btnNew.Visible)
            Assert.IsFalse(f.btnSave.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' New is answered with prac through Click; the first save inserts the row and the second,
    ''' after the surname changes, must update that same row.
    ''' </summary>
    <Test>
    Public Sub ManageProvidersAddsEditsAndSaves()
        Dim prac As String = TestDb.Unique("").Substring(0, 7)
        Using f = Open(Of HCPdll.frmHCPMainGrid)(main.ManageProvicersToolStripMenuItem)
            Assert.IsFalse(f.txtSurname.ReadOnly)
            Click(f.btnNew, prac)
            Assert.AreEqual(prac, f.txtPracNo.Text)
            f.txtSurname.Text = "Molar"
            Click(f.btnSave)
            Assert.AreEqual("Molar", TestDb.Scalar("SELECT tSurname FROM tblMHCP WHERE nPracNo = @p0", prac))
            f.txtSurname.Text = "Canine"
            Click(f.btnSave)
        End Using
        ' Exactly one row after two saves, holding the later surname, with tLUPUser filled by the
        ' save.
        Dim t = TestDb.Table("SELECT tSurname, tLUPUser FROM tblMHCP WHERE nPracNo = @p0", prac)
        Assert.AreEqual(1, t.Rows.Count)
        Assert.AreEqual("Canine", t.Rows(0)("tSurname"))
        Assert.IsFalse(IsDBNull(t.Rows(0)("tLUPUser")))
    End Sub

    ''' <summary>
    ''' Two tariffs share one code and differ only by discipline, so the find must filter on both to
    ''' return one row.
    ''' </summary>
    <Test>
    Public Sub ViewEditTariffFindsByCodeAndDisciplineAndSaves()
        Dim code As String = TestDb.Unique("")
        NewTariff(code, "D1", "F", 100D)
        NewTariff(code, "D2", "F", 200D)
        Using f = Open(Of TariffDll.frmViewTariff_New)(main.tsmiEditTariff)
            f.txtTariffCode.Text = code
            f.txtDicipline.Text = "D2"
            f.btnFind.PerformClick()
            Assert.AreEqual(1, f.TblTariffBindingSource.Count)
            ' Edits the found D2 row through its binding source; after saving, the D1 row must
            ' still hold 100.
            f.TblTariffBindingSource.Current("nTariffNHRPLAmt") = 250D
            Click(f.btnSave)
        End Using
        Assert.AreEqual(250D, TestDb.Scalar("SELECT nTariffNHRPLAmt FROM tblTariff WHERE tTariffCode = @p0 AND FK_id_Dicipline = 'D2'", code))
        Assert.AreEqual(100D, TestDb.Scalar("SELECT nTariffNHRPLAmt FROM tblTariff WHERE tTariffCode = @p0 AND FK_id_Dicipline = 'D1'", code))
    End Sub

    ''' <summary>
    ''' The found row runs 1 Jan to 31 Dec 2024, so Copy starts the new period on 1 Jan 2025, the
    ''' day after it ends; the saved copy ends 31 Dec 2025 with the typed 120, while fMod, rule and
    ''' discipline come from the original.
    ''' </summary>
    <Test>
    Public Sub AddCopyCopiesAPeriodWithNewAmountsAndAddsATariff()
        Dim code As String = TestDb.Unique("")
        NewTariff(code, "D1", "F", 100D)
        Using f = Open(Of TariffDll.frmAddTariff)(main.tsmiAddTariff)
            f.txtTariffCode.Text = code
            f.btnFind.PerformClick()
            f.btnCopy.PerformClick()
            Assert.AreEqual(#1/1/2025#, f.dtpActive.Value.Date)
            f.txtNHRPL.Text = "120"
            Click(f.btnSave)
            Assert.AreEqual(2, f.TblTariffBindingSource.Count)
            ' Finding a code with no row and saving with a description adds a new tariff, whose
            ' fMod comes out empty rather than the Y that NewTariff rows carry.
            Dim code2 As String = TestDb.Unique("")
            f.txtTariffCode.Text = code2
            f.btnFind.PerformClick()
            f.txtDesc.Text = "New"
            Click(f.btnSave)
            Assert.AreEqual("", TestDb.Scalar("SELECT fMod FROM tblTariff WHERE tTariffCode = @p0", code2))
        End Using
        ' Ordered by start date, so row 0 is the 2024 original and row 1 the copy.
        Dim t = TestDb.Table("SELECT dActiveDate, dInActiveDate, nTariffNHRPLAmt, fMod, fk_id_rule, FK_id_Dicipline FROM tblTariff WHERE tTariffCode = @p0 ORDER BY dActiveDate", code)
        Assert.AreEqual(2, t.Rows.Count)
        Assert.AreEqual(#1/1/2025#, t.Rows(1)("dActiveDate"))
        Assert.AreEqual(#12/31/2025#, t.Rows(1)("dInActiveDate"))
        Assert.AreEqual(120D, t.Rows(1)("nTariffNHRPLAmt"))
        Assert.AreEqual("Y", t.Rows(1)("fMod"))
        Assert.AreEqual(5, t.Rows(1)("fk_id_rule"))
        Assert.AreEqual("D1", t.Rows(1)("FK_id_Dicipline"))
    End Sub

    <Test>
    Public Sub AddCopyOpensTheRatesImport()
        ' The import window is not an MDI child, so it is sought among all open forms; counting
        ' first ignores any that were already open.
        Dim before As Integer = Application.OpenForms.OfType(Of frmImportRates).Count
        Using f = Open(Of TariffDll.frmAddTariff)(main.tsmiAddTariff)
            f.btnImport.PerformClick()
        End Using
        Dim import = Application.OpenForms.OfType(Of frmImportRates).ToList
        Assert.AreEqual(before + 1, import.Count)
        ' It is still open after the add form is disposed, so it is disposed here.
        import.Last.Dispose()
    End Sub

    ''' <summary>Picks the group's row in the groups grid.</summary>
    Private Shared Sub PickGroup(ByVal f As TariffDll.frmTariffGroup, ByVal fee As String)
        ' Single fails unless exactly one grid row has the fee structure; making its cell current
        ' is what the test then expects to fill dgvTariffs with the group's tariffs.
        f.dgvGroups.CurrentCell = f.dgvGroups.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("tTariffFeeStructure").Value) = fee).Cells("tTariffFeeStructure")
    End Sub

    <Test>
    Public Sub TariffGroupMovesSelectedTariffsAndWholeGroups()
        ' g1 holds both tariffs at first, g2 receives the selected one and g3 the rest of the
        ' group.
        Dim g1 As String = TestDb.Unique(""), g2 As String = TestDb.Unique(""), g3 As String = TestDb.Unique("")
        Dim c1 As String = TestDb.Unique(""), c2 As String = TestDb.Unique("")
        NewTariff(c1, "D1", g1, 1D)
        NewTariff(c2, "D1", g1, 1D)
        Using f = Open(Of TariffDll.frmTariffGroup)(main.TariffGroupMaintenaceToolStripMenuItem)
            PickGroup(f, g1)
            Assert.AreEqual("2", f.dgvGroups.CurrentRow.Cells("nTariffs").FormattedValue)
            Assert.AreEqual(2, f.dgvTariffs.Rows.Count)
            ' Clears the default selection so only c1 is selected; btnSelected then moves just
            ' that row to fee g2 with price P, while c2 stays in g1.
            f.dgvTariffs.ClearSelection()
            f.dgvTariffs.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("tTariffCode").Value) = c1).Selected = True
            f.txtFee.Text = g2 : f.txtPrice.Text = "P"
            f.btnSelected.PerformClick()
            Assert.AreEqual(g2, TestDb.Scalar("SELECT tTariffFeeStructure FROM tblTariff WHERE tTariffCode = @p0", c1))
            Assert.AreEqual(g1, TestDb.Scalar("SELECT tTariffFeeStructure FROM tblTariff WHERE tTariffCode = @p0", c2))
            ' g1 is picked again, now holding only c2, and btnGroup moves the whole group to g3,
            ' after which g1 no longer appears among the groups.
            PickGroup(f, g1)
            f.txtFee.Text = g3
            f.btnGroup.PerformClick()
            Assert.IsFalse(f.dgvGroups.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells("tTariffFeeStructure").Value) = g1))
        End Using
        Assert.AreEqual(g3, TestDb.Scalar("SELECT tTariffFeeStructure FROM tblTariff WHERE tTariffCode = @p0", c2))
    End Sub

    <Test>
    Public Sub ManageModifierCodesListsAddsEditsAndDeletesPerTariff()
        ' M1 covers 2024 and M2 covers 2025 for the same tariff; percentages are stored as text.
        Dim code As String = TestDb.Unique("")
        TestDb.Exec("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate, nPercentage) VALUES ('M1', @p0, '2024-01-01', '2024-12-31', '10')", code)
        TestDb.Exec("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate, nPercentage) VALUES ('M2', @p0, '2025-01-01', '2025-12-31', '20')", code)
        Using f = Open(Of da_itoothproject_Claims.frmAddModifier)(main.ManageModifierCodesToolStripMenuItem)
            ' The date filter starts unchecked, so the first find lists every modifier of the
            ' tariff.
            Assert.IsFalse(f.dtpDate.Checked)
            f.txtTariffCode.Text = code
            f.btnFind.PerformClick()
            Assert.AreEqual(2, f.TblModifierBindingSource.Count)
            ' With 1 Jun 2024 checked, only M1, whose period holds that date, remains.
            f.dtpDate.Value = #6/1/2024#
            f.dtpDate.Checked = True
            f.btnFind.PerformClick()
            Assert.AreEqual(1, f.TblModifierBindingSource.Count)
            Assert.AreEqual("M1", f.TblModifierBindingSource.Current("tModifierCode"))
            f.TblModifierBindingSource.Current("nPercentage") = "15"
            f.btnAdd.PerformClick()
            f.TblModifierBindingSource.Current("tModifierCode") = "M3"
            Click(f.btnSave)
            ' Unchecking the date lists all three again; M2 is then found by code and deleted, and
            ' a second save applies the delete.
            f.dtpDate.Checked = False
            f.btnFind.PerformClick()
            Assert.AreEqual(3, f.TblModifierBindingSource.Count)
            f.TblModifierBindingSource.Position = f.TblModifierBindingSource.Find("tModifierCode", "M2")
            f.btnDelete.PerformClick()
            Click(f.btnSave)
        End Using
        ' M2 is gone; M1 is logged as Edited with 15 and M3 as Added, ordered by code so M1 comes
        ' first.
        Dim t = TestDb.Table("SELECT tModifierCode, nPercentage, tLogActivity FROM tblModifier WHERE tTariffCode = @p0 ORDER BY tModifierCode", code)
        Assert.AreEqual(2, t.Rows.Count)
        Assert.AreEqual("15", t.Rows(0)("nPercentage"))
        Assert.AreEqual("Edited", t.Rows(0)("tLogActivity"))
        Assert.AreEqual("M3", t.Rows(1)("tModifierCode"))
        Assert.AreEqual("Added", t.Rows(1)("tLogActivity"))
    End Sub
End Class
