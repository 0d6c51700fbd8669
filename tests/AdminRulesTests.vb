Imports Microsoft.Office.Interop

''' <summary>Rule Management > Administration: frmRuleMainGrid, frmAddRule and scheme maintenance.</summary>
<TestFixture>
Public Class AdminRulesTests
    ''' <summary>
    ''' The program's main window, opened once by LogOn and disposed by LogOff; Open makes each rule
    ''' screen one of its MDI children, so every test in the fixture runs under the same logged-on
    ''' user.
    ''' </summary>
    Private main As RENVATRO_Main

    <OneTimeSetUp>
    Public Sub LogOn()
        ' Each run logs on as a user it has just created, with a unique name, the SHA1 hash of
        ' "pw" as the stored password, and Status 50 and NewPwd 0 as given, so the fixture does
        ' not depend on users already in the database.
        Dim name As String = TestDb.Unique("u")
        TestDb.Exec("INSERT INTO Users (Name, Pwd, Status, NewPwd) VALUES (@p0, @p1, 50, 0)", name, iToothSharedCode.Security.HashSHA1("pw"))
        main = Dialogs.StartProgram(name, "pw")
    End Sub

    <OneTimeTearDown>
    Public Sub LogOff()
        main.Dispose()
    End Sub

    Private Shared Function NewScheme() As Long
        ' The unique code is also used as the scheme name, so the lookup by code below finds only
        ' the row just inserted.
        Dim code As String = TestDb.Unique("S")
        TestDb.Exec("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOtionName) VALUES (@p0, @p0, 'Plan')", code)
        Return CLng(TestDb.Scalar("SELECT id FROM tblSchemeTable WHERE tSchemeCode = @p0", code))
    End Function

    Private Shared Function NewRule(ByVal scheme As Long, ByVal code As String) As Long
        ' The header is active from the start of 2020 to the start of 2030 and uses service number
        ' 8101, which CopyRuleAndPasteIntoNewRow later matches on.
        TestDb.Exec("INSERT INTO tblRuleHeader (tbRuleCode, tbRuleName, tbProvPlan, dActiveDate, dInActiveDate, FK_SchemeId, tbSubRule, tbServiceNo, tbSubRuleName, tbServiceName) VALUES (@p0, 'rule', 'P', @p1, @p2, @p3, '1', '8101', 'sub', 'svc')", code, #1/1/2020#, #1/1/2030#, scheme)
        ' Each test makes its own scheme, so the highest id under that scheme is the header just
        ' inserted.
        Dim id As Long = CLng(TestDb.Scalar("SELECT MAX(id) FROM tblRuleHeader WHERE FK_SchemeId = @p0", scheme))
        ' The detail amounts are the distinct numbers 1 to 9, so a copied or edited row can be
        ' told apart by column; CopyRuleAndPasteIntoNewRow relies on tbClaimMax being 1.
        TestDb.Exec("INSERT INTO tblRuleDetail (FK_RuleHeaderID, tbSchemeBen, tbClaimMax, tbItemMax, tbDepMax, tbLevyPercentage, tbLevyAmt, tbLevyMin, tbLevyMax, tbDiscount, tbMedDiscount, tbFlagError, tbErrNo, tbFlagMotivation, tbFlagProrata) VALUES (@p0, '100', 1, 2, 3, 4, 5, 6, 7, 8, 9, 'N', '1', 'N', 'N')", id)
        Return id
    End Function

    ''' <summary>The screen as the menu opens it, with the scheme picked in the scheme grid.</summary>
    Private Function Open(ByVal scheme As Long, ByVal rules As Integer) As frmRuleMainGrid
        Dim f As New frmRuleMainGrid
        f.MdiParent = main
        f.Show()
        ' The binding source's index for the scheme id is used as the grid's row index, so the
        ' grid must list schemes in binding-source order; making that row current is what loads
        ' DataGridView3 with the scheme's rules.
        f.DataGridView2.CurrentCell = f.DataGridView2.Rows(f.bsScheme.Find("id", scheme)).Cells(0)
        Assert.AreEqual(rules, f.DataGridView3.Rows.Count, "picking the scheme lists its rules")
        Return f
    End Function

    Private Shared Function RowOf(ByVal g As DataGridView, ByVal header As Long) As Integer
        ' First throws when no row's first cell holds the header id, so a rule missing from the
        ' grid fails the test at this point.
        Return g.Rows.Cast(Of DataGridViewRow).First(Function(r) CLng(r.Cells(0).Value) = header).Index
    End Function

    ''' <summary>Types text into the cell bound to the column named, as a user does.</summary>
    Private Shared Sub TypeIn(ByVal g As DataGridView, ByVal row As Integer, ByVal field As String, ByVal text As String)
        g.CurrentCell = CellOf(g, row, field)
        ' BeginEdit(True) selects the existing text, and EndEdit commits the typed text through
        ' the grid's own validation and save events, as a keyboard edit would.
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    ''' <summary>Picks the scheme in the Scheme No list of the row.</summary>
    Private Shared Sub PickScheme(ByVal a As frmAddRule, ByVal row As Integer, ByVal scheme As Long)
        ' The column must be current and in edit mode before EditingControl refers to its
        ' ComboBox; setting SelectedValue picks the scheme by its id rather than by the text
        ' shown.
        a.DataGridView1.CurrentCell = a.DataGridView1.Rows(row).Cells(a.tSchemeCode.Index)
        a.DataGridView1.BeginEdit(True)
        CType(a.DataGridView1.EditingControl, ComboBox).SelectedValue = scheme
        a.DataGridView1.EndEdit()
    End Sub

    <Test>
    Public Sub EditRuleHeaderAndDetailAndSave()
        ' Two rules are made so that the edit to r1 can be checked against r2, which must stay
        ' unchanged.
        Dim s As Long = NewScheme(), r1 As Long = NewRule(s, "R1"), r2 As Long = NewRule(s, "R2")
        Using f = Open(s, 2), d As New Dialogs(DialogResult.OK)
            Dim g = f.DataGridView3
            TypeIn(g, RowOf(g, r1), "tbRuleCode", "Q1")
            TypeIn(g, RowOf(g, r1), "tbRuleName", "edited")
            ' Each detail box is focused before its text is set, and the grid is focused at the
            ' end, so every box is left in turn and runs its leave handling; "y" is typed in lower
            ' case and expected back as "Y".
            f.tbFErr.Focus()
            f.tbFErr.Text = "y"
            f.TbSchemeBenTextBox.Focus()
            f.TbSchemeBenTextBox.Text = "80"
            g.Focus()
            ' Dialogs answers each message box with OK and records its text, so an empty list
            ' means no validation error was raised.
            Assert.IsEmpty(d.Messages)
        End Using
        Dim row = TestDb.Table("SELECT h.tbRuleCode, h.tbRuleName, d.tbFlagError, d.tbSchemeBen FROM tblRuleHeader h JOIN tblRuleDetail d ON d.FK_RuleHeaderID = h.id WHERE h.id = @p0", r1).Rows(0)
        CollectionAssert.AreEqual({"Q1", "edited", "Y", "80"}, row.ItemArray.Select(Function(v) CStr(v)))
        Assert.AreEqual("R2", TestDb.Scalar("SELECT tbRuleCode FROM tblRuleHeader WHERE id = @p0", r2))
    End Sub

    <Test>
    Public Sub DeleteRule()
        Dim s As Long = NewScheme(), r1 As Long = NewRule(s, "R1"), r2 As Long = NewRule(s, "R2")
        Using f = Open(s, 2), d As New Dialogs(DialogResult.OK)
            ' Only r1's row is selected, so the context-menu delete acts on that row alone; the
            ' grid drops to one row, and the header and detail of r1 go while r2's detail stays.
            f.DataGridView3.Rows(RowOf(f.DataGridView3, r1)).Selected = True
            f.cm_Delete.PerformClick()
            Assert.AreEqual("Are you sure you want to delete the selected record?", d.Messages.Single)
            Assert.AreEqual(1, f.DataGridView3.Rows.Count)
        End Using
        Assert.AreEqual(0, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblRuleHeader WHERE id = @p0", r1)))
        Assert.AreEqual(0, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblRuleDetail WHERE FK_RuleHeaderID = @p0", r1)))
        Assert.AreEqual(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblRuleDetail WHERE FK_RuleHeaderID = @p0", r2)))
    End Sub

    <Test>
    Public Sub ExportToExcelAndReadBack()
        Dim s As Long = NewScheme()
        NewRule(s, "R1")
        NewRule(s, "R2")
        ' The export writes Book1.xlsx to My Documents; it is deleted first so that a file left by
        ' an earlier run cannot pass the checks.
        Dim file As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Book1.xlsx")
        IO.File.Delete(file)
        Using f = Open(s, 2)
            f.ts_Export.PerformClick()
        End Using
        ' The file is read only after the screen has closed; column 4 holds Rule No, rows 2 and 3
        ' hold the two rules in either order, and an empty row 4 shows nothing extra was written.
        Dim book = New Excel.Application().Workbooks.Open(file)
        Dim sheet = book.Worksheets(1)
        Assert.AreEqual("Rule No", sheet.Cells(1, 4).Value)
        CollectionAssert.AreEquivalent({"R1", "R2"}, {sheet.Cells(2, 4).Value, sheet.Cells(3, 4).Value}, "every rule, the last too")
        Assert.IsNull(sheet.Cells(4, 4).Value)
        book.Close()
    End Sub

    <Test>
    Public Sub AddRuleThroughAddRulesForm()
        ' The second rule's name is unique, so it can be found again by name alone once it has
        ' been saved without a scheme.
        Dim s As Long = NewScheme(), unpicked As String = TestDb.Unique("no scheme ")
        Using f = Open(s, 0), d As New Dialogs(DialogResult.OK)
            ' The Add button opens frmAddRule, and Single fails if the form is not open or is open
            ' twice.
            f.ts_Add.PerformClick()
            Using a As frmAddRule = Application.OpenForms.OfType(Of frmAddRule).Single
                ' Neither rule is given an inactive date, and the second no scheme.
                For Each name As String In {"new rule", unpicked}
                    ' Each pass adds a new row and fills it; the current cell's row after AddNew
                    ' is the row to type into.
                    a.tsmiAddNew.PerformClick()
                    Dim g = a.DataGridView1, r As Integer = g.CurrentCell.RowIndex
                    For Each kv In {"tbRuleCode=N1", "tbSubRule=1", "tbRuleName=" & name, "tbServiceNo=8101", "tbProvPlan=P", "tbServiceName=svc",
                                    "dActiveDate=2020/01/01", "tbSchemeBen=100", "tbClaimMax=50", "tbItemMax=5", "tbDepMax=5",
                                    "tbLevyPercentage=5", "tbLevyAmt=5", "tbLevyMin=5", "tbLevyMax=5", "tbDiscount=5", "tbMedDiscount=5",
                                    "tbFlagError=N", "tbErrNo=1", "tbFlagMotivation=N", "tbFlagProrata=N"}
                        ' Each entry is split at "=" into the column name and the text; none of
                        ' the values contains another "=".
                        TypeIn(g, r, kv.Split("="c)(0), kv.Split("="c)(1))
                    Next
                    ' Only the first rule gets a scheme, which is why the later query can pick it
                    ' out by scheme s and code N1 although both rules share that code.
                    If name = "new rule" Then PickScheme(a, r, s)
                Next
                ' Moving to another row saves the row left; a new row is one to move to.
                a.tsmiAddNew.PerformClick()
                ' The first message comes when the second pass adds a row and leaves the first
                ' one, and the second comes from the AddNew above; both rows save, the one with no
                ' scheme too.
                Assert.AreEqual({"Copied record saved", "Copied record saved"}, d.Messages)
            End Using
        End Using
        Dim row = TestDb.Table("SELECT h.tbRuleName, h.tbServiceNo, h.tbServiceName, d.tbClaimMax FROM tblRuleHeader h JOIN tblRuleDetail d ON d.FK_RuleHeaderID = h.id WHERE h.FK_SchemeId = @p0 AND h.tbRuleCode = 'N1'", s).Rows.Cast(Of DataRow).Single
        CollectionAssert.AreEqual({"new rule", "8101", "svc", "50"}, row.ItemArray.Select(Function(v) CStr(v)))
        ' The rule saved without a scheme keeps a null FK_SchemeId.
        Assert.AreEqual(DBNull.Value, TestDb.Scalar("SELECT FK_SchemeId FROM tblRuleHeader WHERE tbRuleName LIKE @p0", unpicked))
    End Sub

    <Test>
    Public Sub RuleWithNoInactiveDateEditedInAddRulesForm()
        Dim s As Long = NewScheme(), r1 As Long = NewRule(s, "R1")
        ' The rule's inactive date is cleared, so the edit below shows that a null date neither
        ' blocks the save nor gets filled in.
        TestDb.Exec("UPDATE tblRuleHeader SET dInActiveDate = NULL WHERE id = @p0", r1)
        Using a As New frmAddRule, d As New Dialogs(DialogResult.OK)
            a.Show()
            ' frmAddRule is opened alone rather than as an MDI child, and the binding source's
            ' index for r1 is used as the grid row.
            Dim g = a.DataGridView1, r As Integer = a.rdBindingSource.Find("id", r1)
            TypeIn(g, r, "tbRuleName", "edited")
            ' Moving to any other row, row 1 when the rule is on row 0 and otherwise row 0, leaves
            ' the edited row and saves it.
            g.CurrentCell = g.Rows(If(r = 0, 1, 0)).Cells(a.TbRuleCodeDataGridViewTextBoxColumn.Index)
            Assert.IsEmpty(d.Messages)
        End Using
        Assert.AreEqual("edited", TestDb.Scalar("SELECT tbRuleName FROM tblRuleHeader WHERE id = @p0", r1))
        Assert.AreEqual(DBNull.Value, TestDb.Scalar("SELECT dInActiveDate FROM tblRuleHeader WHERE id = @p0", r1))
    End Sub

    <Test>
    Public Sub CopyRuleAndPasteIntoNewRow()
        Dim s As Long = NewScheme(), r1 As Long = NewRule(s, "R1")
        Using a As New frmAddRule, d As New Dialogs(DialogResult.OK)
            a.Show()
            Dim g = a.DataGridView1
            g.ClearSelection()
            ' Only r1's row is selected when copying, and later only the new row when pasting, so
            ' each command acts on one row.
            g.Rows(a.rdBindingSource.Find("id", r1)).Selected = True
            a.cmiCopy.PerformClick()
            a.tsmiAddNew.PerformClick()
            Dim r As Integer = g.CurrentCell.RowIndex
            ' The scheme is picked in the new row before pasting; the final count shows the pasted
            ' copy is saved under scheme s.
            PickScheme(a, r, s)
            g.ClearSelection()
            g.Rows(r).Selected = True
            a.cmiPaste.PerformClick()
            ' Moving to row 0 leaves the pasted row, which saves it and raises the single message.
            g.CurrentCell = g.Rows(0).Cells(a.TbRuleCodeDataGridViewTextBoxColumn.Index)
            Assert.AreEqual("Copied record saved", d.Messages.Single)
        End Using
        ' Two rows match: the original and the copy, which carries the header's code and service
        ' number and the detail's claim maximum of 1.
        Assert.AreEqual(2, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblRuleHeader h JOIN tblRuleDetail d ON d.FK_RuleHeaderID = h.id WHERE h.FK_SchemeId = @p0 AND h.tbRuleCode = 'R1' AND h.tbServiceNo = '8101' AND d.tbClaimMax = 1", s)))
    End Sub

    <Test>
    Public Sub AddScheme()
        Dim code As String = TestDb.Unique("S")
        ' The screen is opened directly rather than through Open, since no scheme exists yet to
        ' pick.
        Using f As New frmRuleMainGrid, d As New Dialogs(DialogResult.OK)
            f.MdiParent = main
            f.Show()
            f.AddNewToolStripMenuItem.PerformClick()
            Dim g = f.DataGridView2, r As Integer = g.CurrentCell.RowIndex
            TypeIn(g, r, "tSchemeName", "New scheme")
            TypeIn(g, r, "tSchemeCode", code)
            TypeIn(g, r, "tOtionName", "Gold")
            f.ts_save.PerformClick()
            Assert.IsEmpty(d.Messages)
            ' After saving, the grid must still be bound to bsScheme and list the new code, so the
            ' scheme can be picked without reopening the screen.
            Assert.AreSame(f.bsScheme, g.DataSource)
            Assert.GreaterOrEqual(f.bsScheme.Find("tSchemeCode", code), 0, "the scheme is in the list to pick")
        End Using
        Dim row = TestDb.Table("SELECT tSchemeName, tOtionName FROM tblSchemeTable WHERE tSchemeCode = @p0", code).Rows.Cast(Of DataRow).Single
        CollectionAssert.AreEqual({"New scheme", "Gold"}, row.ItemArray)
    End Sub

    ''' <summary>MandatoryField on the Rule No when the row is left, CheckYN on the Y/N flags when the detail is left.</summary>
    <Test>
    Public Sub BlankRuleNoAndFlagOtherThanYOrNAreNotSaved()
        Dim s As Long = NewScheme(), r1 As Long = NewRule(s, "R1"), r2 As Long = NewRule(s, "R2")
        Using f = Open(s, 2), d As New Dialogs(DialogResult.OK)
            Dim g = f.DataGridView3, row As Integer = RowOf(g, r1)
            ' Clearing the rule code and moving to r2's row makes the row check run on the row
            ' left, and the row keeps the error text shown below.
            TypeIn(g, row, "tbRuleCode", "")
            g.CurrentCell = g.Rows(RowOf(g, r2)).Cells(3)
            Assert.AreEqual("Duplicate Record", g.Rows(row).ErrorText)
            Assert.AreEqual("Copied record will only be saved once errors has been corrected", d.Messages.Single)
            ' After the move the detail boxes show r2, so the "X" goes into r2's motivation flag;
            ' leaving the box for tbFPro and then for the grid runs the Y/N check.
            f.tbFMot.Focus()
            f.tbFMot.Text = "X"
            f.tbFPro.Focus()
            g.Focus()
            Assert.AreEqual("Mandatory Field - Values allowed are only Y or N", f.ErrorProvider1.GetError(f.tbFMot))
            Assert.AreEqual("Records has errors - Can not be saved", d.Messages.Last)
        End Using
        Assert.AreEqual("R1", TestDb.Scalar("SELECT tbRuleCode FROM tblRuleHeader WHERE id = @p0", r1))
        ' r2's flag still reads N, so the rejected detail was not written.
        Assert.AreEqual("N", TestDb.Scalar("SELECT tbFlagMotivation FROM tblRuleDetail WHERE FK_RuleHeaderID = @p0", r2))
    End Sub
End Class
