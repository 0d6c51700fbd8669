''' <summary>Administration screens: value lists, medicines, lab protocols, scheme limits, dashboard and About.</summary>
<TestFixture>
Public Class AdminScreensTests
    ''' <summary>
    ''' The main window, logged on as admin once for all the tests in the fixture.
    ''' </summary>
    Private main As RENVATRO_Main
    ''' <summary>
    ''' One shared generator gives every code in the fixture; Code returns eight digits, from
    ''' 10000000 up to 99999998, because Next excludes its upper bound.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random

    <OneTimeSetUp>
    Public Sub StartProgram()
        main = Dialogs.StartProgram("admin", "admin")
    End Sub

    <OneTimeTearDown>
    Public Sub EndProgram()
        main.Dispose()
    End Sub

    ''' <summary>Opens a screen from its menu item, as a user does.</summary>
    Private Function Open(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        ' Clicking the menu item opens the screen as an MDI child; the last child of that type is
        ' taken in case an earlier one is still open.
        item.PerformClick()
        Return main.MdiChildren.OfType(Of T).Last
    End Function

    Private Function Code() As String
        Return CStr(Rnd.Next(10000000, 99999999))
    End Function

    ''' <summary>Types into a cell of the grid, as a user does.</summary>
    Private Sub Type(ByVal g As DataGridView, ByVal rowIndex As Integer, ByVal column As String, ByVal text As String)
        ' The column is found by its grid column name, not by the bound field.
        TypeInto(g.Rows(rowIndex).Cells(column), text)
    End Sub

    ''' <summary>Moves to another row of the grid, which checks and saves the row left.</summary>
    Private Sub MoveTo(ByVal g As DataGridView, ByVal rowIndex As Integer)
        ' The first visible cell is chosen because making a hidden cell current throws.
        g.CurrentCell = g.Rows(rowIndex).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    <Test>
    Public Sub ValueListEntriesAreFoundEditedAddedAndDeleted()
        Dim list As String = TestDb.Unique("VL")
        TestDb.Exec("INSERT INTO tblValueList (tDescriptor, tDes1, tValue) VALUES (@p0, 'A', 'first'), (@p0, 'B', 'second'), (@p0, 'Z', 'gone')", list)
        TestDb.Exec("DELETE FROM tblValueList WHERE tDescriptor = @p0 AND tDes1 = 'Z'", list) ' the database's next id is ahead of the ids loaded
        ' Selecting the list in ComboBox1 loads only its two remaining entries.
        Using f = Open(Of frmValueList)(main.tsi_ManageValueLists), d As New Dialogs(DialogResult.OK)
            Dim g = f.DataGridView1
            f.ComboBox1.SelectedItem = list
            Assert.AreEqual(2, g.Rows.Count)
            f.TextBox1.Text = "B"
            ' Finding "B" narrows the grid to that entry, so it is row 0; the empty find after the
            ' first save lists every entry again.
            f.btnFind.PerformClick()
            Assert.AreEqual("second", g.Rows(0).Cells("colValue").Value)
            Type(g, 0, "colValue", "changed")
            f.btnSave.PerformClick()
            f.TextBox1.Text = ""
            f.btnFind.PerformClick()
            f.TblValueListBindingSource.Position = f.TblValueListBindingSource.Find("tDes1", "A")
            ' Entry A is removed through the binding source rather than the grid, and the second
            ' save must delete it from the database.
            f.TblValueListBindingSource.RemoveCurrent()
            f.btnAdd.PerformClick()
            ' After btnAdd the binding source's position is the added row, and it is used as the
            ' grid row to type into.
            Type(g, f.TblValueListBindingSource.Position, "colDes1", "C")
            Type(g, f.TblValueListBindingSource.Position, "colValue", "third")
            f.btnAdd.PerformClick()
            Type(g, f.TblValueListBindingSource.Position, "colDes1", "D")
            Type(g, f.TblValueListBindingSource.Position, "colValue", "fourth")
            f.btnSave.PerformClick()
            ' One "Saved" message comes from each Save click; the final query shows A deleted, B
            ' changed, and C and D added.
            Assert.AreEqual({"Saved", "Saved"}, d.Messages.ToArray)
        End Using
        Dim t = TestDb.Table("SELECT tDes1, tValue FROM tblValueList WHERE tDescriptor = @p0 ORDER BY tDes1", list)
        Assert.AreEqual("B changed|C third|D fourth", String.Join("|", t.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1))))
    End Sub

    <Test>
    Public Sub MedicineIsAddedViewedSavedAndDeleted()
        Dim nappi As String = Code()
        Using f = Open(Of frmMedMain)(main.ManageMedicinesToolStripMenuItem)
            ' The first button opens frmMedAdd for a new medicine; the code from Code keeps it
            ' apart from other rows.
            f.ToolStripButton1.PerformClick()
            Dim add = Application.OpenForms.OfType(Of frmMedAdd).Last
            add.TextBox2.Text = nappi : add.TextBox3.Text = "Test tablets" : add.TextBox19.Text = "100" : add.TextBox21.Text = "15"
            add.btnSave.PerformClick()
            Dim bs = f.TblMedBindingSource
            ' The position is set to the new medicine so that the view button opens that row.
            bs.Position = bs.Find("tNappiCode", nappi)
            Assert.AreEqual("Test tablets", CType(bs.Current, DataRowView)("tName"), "the grid shows the new medicine")
            f.ToolStripButton2.PerformClick()
            Dim view = Application.OpenForms.OfType(Of frmMedAdd).Last
            Assert.AreEqual("View Medicines", view.Text)
            ' With 100 typed in TextBox19 and 15 in TextBox21 when the medicine was added, the
            ' view shows 115.
            Assert.AreEqual(115D, CDec(view.TextBox22.Text), "amount plus VAT")
            view.TextBox3.Text = "Renamed tablets"
            view.btnSave.PerformClick()
            Assert.AreEqual("Renamed tablets", TestDb.Scalar("SELECT tName FROM tblMed WHERE tNappiCode = @p0", nappi))
            ' The position is set to the medicine again before the delete button, which acts on
            ' the current row; Find then returns -1 once it is gone.
            bs.Position = bs.Find("tNappiCode", nappi)
            Assert.AreEqual("Renamed tablets", CType(bs.Current, DataRowView)("tName"), "the grid shows the change")
            f.ToolStripButton3.PerformClick()
            Assert.AreEqual(-1, bs.Find("tNappiCode", nappi))
        End Using
        Assert.AreEqual(0, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblMed WHERE tNappiCode = @p0", nappi)))
    End Sub

    <Test>
    Public Sub LabProtocolRowOfATariffIsEdited()
        Dim tariff As String = Code()
        ' Two rows are inserted for a fresh tariff, with combo codes 8101 and 8102 and sequence
        ' numbers 1 and 2.
        TestDb.Exec("INSERT INTO tblLabProtocol (tTariffCode, tComboCode, tPrimaryIndicator, tUnits, tCompulsary, SeqNo) VALUES (@p0, '8101', 'Y', 1, 'Y', 1), (@p0, '8102', 'N', 1, 'N', 2)", tariff)
        Using f = Open(Of frmLabPrtocol)(main.ts_LabProtocol), d As New Dialogs(DialogResult.OK)
            f.bs_LabDistinct.Position = f.bs_LabDistinct.Find("tTariffCode", tariff)
            Dim g = f.DataGridView2
            ' NewRowIndex 2 means the grid shows exactly the tariff's two rows, followed by the
            ' line for a new row.
            Assert.AreEqual(2, g.NewRowIndex, "the tariff's rows only, then the new-row line")
            Type(g, 0, "tUnits", "3")
            ' Moving to row 1 leaves row 0 and saves its units of 3; moving back to row 0 at the
            ' end leaves the last added row, so it is saved too.
            MoveTo(g, 1)
            TypeNewRow(g, "tTariffCode", tariff, "tComboCode", "8103", "tPrimaryIndicator", "N", "tUnits", "2", "tCompulsary", "N")
            TypeNewRow(g, "tTariffCode", tariff, "tComboCode", "8104", "tPrimaryIndicator", "N", "tUnits", "4", "tCompulsary", "Y")
            MoveTo(g, 0)
            Assert.IsEmpty(d.Messages)
        End Using
        Dim t = TestDb.Table("SELECT tComboCode, tUnits FROM tblLabProtocol WHERE tTariffCode = @p0 ORDER BY tComboCode", tariff)
        ' Units are converted with CInt so the text compares the same whatever numeric type the
        ' column returns.
        Assert.AreEqual("8101 3|8102 1|8103 2|8104 4", String.Join("|", t.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & CInt(r(1)))))
    End Sub

    ''' <summary>A scheme (of the code given, or a new number) with one option, a tariff and two limit rows; returns the scheme code.</summary>
    Private Function NewSchemeLimit(Optional ByVal scheme As String = Nothing) As String
        Dim tariff As String = Code()
        ' A scheme code passed in is kept; otherwise a numeric one is made.
        scheme = If(scheme, Code())
        TestDb.Exec("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption, tOtionName) VALUES (@p0, @p1, 'OPT1', 'Option one')", scheme, "Scheme " & scheme)
        ' The tariff is added to tblTariff so that the limits' tariff code passes the screen's
        ' check.
        TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc) VALUES (@p0, 'scheme limit test')", tariff)
        ' The two limit rows differ only in tParm1, 1 and 2, which shows which row was edited;
        ' FK_SchemeID is not written here, so the value checked after an edit comes from the
        ' screen's save.
        TestDb.Exec("INSERT INTO tblSchemeLimit (tTariffCode, tCRType, tParm1, tParm2, tParm3, tParm4, tNormalMessage, tSchemeCode, OptionCode) " &
                    "VALUES (@p0, 'QtyRes', '1', '1', 'Year', 'Dep', '417', @p1, 'OPT1'), (@p0, 'QtyRes', '2', '1', 'Year', 'Dep', '417', @p1, 'OPT1')", tariff, scheme)
        Return scheme
    End Function

    ''' <summary>Opens Scheme limitation management and picks the scheme.</summary>
    Private Function OpenSchemeLimit(ByVal scheme As String) As frmSchemeLimit
        Dim f = Open(Of frmSchemeLimit)(main.SchemeImitationManagementToolStripMenuItem)
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, which fires only
        ' on a user's change, so the private handler is invoked by reflection to load the scheme's
        ' limits as a user's pick would.
        f.ComboBox1.SelectedValue = scheme
        GetType(frmSchemeLimit).GetMethod("ComboBox1_SelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.ComboBox1, EventArgs.Empty})
        Return f
    End Function

    <Test>
    Public Sub SchemeLimitIsEditedForTheChosenScheme()
        Dim scheme As String = NewSchemeLimit()
        Using f = OpenSchemeLimit(scheme)
            Dim g = f.DataGridView1
            Assert.AreEqual(2, g.NewRowIndex, "only the chosen scheme's limits, then the new-row line")
            Type(g, 0, "dgv_tParm1", "4")
            ' Moving to row 1 leaves row 0 and saves it; an empty error text means the row passed
            ' the checks.
            MoveTo(g, 1)
            Assert.AreEqual("", g.Rows(0).ErrorText)
        End Using
        Dim t = TestDb.Table("SELECT tParm1, FK_SchemeID FROM tblSchemeLimit WHERE tSchemeCode = @p0 ORDER BY ID_SchemeLimit", scheme)
        ' Ordered by key, the edited first row now reads 4 and the second still reads 2.
        Assert.AreEqual("4|2", String.Join("|", t.Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.AreEqual(TestDb.Scalar("SELECT id FROM tblSchemeTable WHERE tSchemeCode = @p0", scheme), t.Rows(0)(1), "the option sets the scheme key")
    End Sub

    <TestCase("tSchemeCode", "0", "Fund number entered is incorrect.  Correct or press Esc to cancel")>
    <TestCase("OptionCode", "NONE", "Option number entered is incorrect.  Correct or press Esc to cancel")>
    <TestCase("dgv_tTariffCode", "NOTARIFF", "Tariff code entered is incorrect.  Correct or press Esc to cancel")>
    <TestCase("dgv_tParm2", "two", "Parameter (Parm2) values entered is incorrectly.  Correct or press Esc to cancel")>
    <TestCase("dgv_tParm3", "Fortnight", "Parameter (Parm3) values entered is incorrectly.  Correct or press Esc to cancel")>
    <TestCase("dgv_tParm4", "Family", "Parameter (Parm4) values entered is incorrectly.  Correct or press Esc to cancel")>
    <TestCase("dgv_tNormalMessage", "999", "A message code must be entered.  Correct or press Esc to cancel")>
    Public Sub SchemeLimitRowWithAWrongValueIsKept(ByVal column As String, ByVal value As String, ByVal message As String)
        ' Each case puts one wrong value into row 0 and expects the row's error text and the
        ' current cell to stay on row 0.
        Dim scheme As String = NewSchemeLimit()
        Using f = OpenSchemeLimit(scheme)
            Dim g = f.DataGridView1
            Type(g, 0, column, value)
            MoveTo(g, 1)
            Assert.AreEqual(message, g.Rows(0).ErrorText)
            Assert.AreEqual(0, g.CurrentCell.RowIndex, "the row is not left")
        End Using
        ' Both rows still match the values NewSchemeLimit wrote, so the wrong value was not saved.
        Assert.AreEqual(2, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblSchemeLimit WHERE tSchemeCode = @p0 AND OptionCode = 'OPT1' AND tParm2 = '1' AND tParm3 = 'Year' AND tParm4 = 'Dep' AND tNormalMessage = '417'", scheme)))
    End Sub

    <Test>
    Public Sub SchemeLimitOpensOnTheSchemeShownAndDeletesARowWithTheDeleteKey()
        Dim scheme As String = NewSchemeLimit("S" & Code())
        Using f = Open(Of frmSchemeLimit)(main.SchemeImitationManagementToolStripMenuItem)
            ' Opened without a pick, the screen lists only the limits of the scheme the combo box
            ' shows.
            Dim shown As String = CStr(f.ComboBox1.SelectedValue)
            Assert.IsTrue(f.DataGridView1.Rows.Cast(Of DataGridViewRow).All(Function(r) r.IsNewRow OrElse CStr(r.Cells("tSchemeCode").Value) = shown), "only the limits of the scheme shown")
        End Using
        Using f = OpenSchemeLimit(scheme), d As New Dialogs(DialogResult.OK)
            ' Row 0 is selected before Delete is pressed; the confirmation is answered OK, then
            ' "Deleted" is shown and one of the two rows is left.
            f.DataGridView1.Rows(0).Selected = True
            Press(f.DataGridView1, Keys.Delete)
            Assert.AreEqual({"This record will be deleted.  Are you sure?", "Deleted"}, d.Messages.ToArray)
        End Using
        Assert.AreEqual(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM tblSchemeLimit WHERE tSchemeCode = @p0", scheme)))
    End Sub

    <Test>
    Public Sub DashboardShowsMembershipUpdatesAndWhatsNewAndExportsMembership()
        Dim scheme As String = Code()
        TestDb.Exec("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption, tOtionName) VALUES (@p0, @p1, 'O', @p1)", scheme, "Dash " & scheme)
        Dim id = TestDb.Scalar("SELECT id FROM tblSchemeTable WHERE tSchemeCode = @p0", scheme)
        ' Two membership rows logged now give the scheme a count of 2 in the chart and the export,
        ' and mark members as updated today.
        TestDb.Exec("INSERT INTO tblMemScheme (FK_SchemeID, dLogDate) VALUES (@p0, @p1), (@p0, @p1)", id, Now)
        ' Year and Month are joined without padding, so a single-digit month such as 3 ends the
        ' name in the year followed by 3.
        Dim file As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "MemberShipNumbers_" & Year(Today) & Month(Today) & ".xlsx")
        IO.File.Delete(file)
        Using f = Open(Of frmDashboard)(main.DashboardToolStripMenuItem), d As New Dialogs(DialogResult.OK)
            Assert.IsTrue(f.Chart1.Points.Contains(New KeyValuePair(Of String, Double)("Dash " & scheme, 2)), "the membership chart")
            Assert.AreEqual(RenvaTro.My.Resources.rs_WhatsNew, f.RichTextBox1.Text)
            Assert.AreEqual("BHF update|Member Update|Ortho update", String.Join("|", f.DataGridView2.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value)))
            ' Row 1 is Member Update, whose header turns green because memberships were logged
            ' today.
            Assert.AreEqual(Color.Green, f.DataGridView2.Rows(1).HeaderCell.Style.BackColor, "members updated today")
            f.btn_Export.PerformClick()
            StringAssert.StartsWith("Membership numbers was exported", d.Messages.Single)
        End Using
        Using wb As New ClosedXML.Excel.XLWorkbook(file)
            ' Each used row becomes its cells joined by commas, so the header row and the scheme's
            ' row can be compared as text.
            Dim rows = wb.Worksheet(1).RangeUsed.Rows.Select(Function(r) String.Join(",", r.Cells.Select(Function(c) c.GetString))).ToList
            Assert.AreEqual("tOtionName,NoOfContract", rows(0))
            Assert.Contains("Dash " & scheme & ",2", rows)
        End Using
        IO.File.Delete(file)
    End Sub

    <TestCase(0, "GreenLight")>
    <TestCase(1, "YellowLight")>
    <TestCase(4, "RedLight")>
    Public Sub DashboardLightFollowsTheOldestBackup(ByVal days As Integer, ByVal light As String)
        TestDb.Exec("DELETE FROM BackupHistory WHERE database_name LIKE '%ITooth%'")
        ' One backup finished now and the other the given number of days ago, so the light follows
        ' the older one: 0 days gives green, 1 gives yellow and 4 gives red.
        TestDb.Exec("INSERT INTO BackupHistory (database_name, backup_finish_date) VALUES ('db_ITooth_Prod', @p0), ('db_ITooth_Test', @p1)", Now, Now.AddDays(-days))
        Using f = Open(Of frmDashboard)(main.DashboardToolStripMenuItem)
            ' The grid has a row per database, the two inserted above.
            Assert.AreEqual(2, f.DataGridView1.Rows.Count, "a row per database")
            Assert.AreEqual(light, f.UserControl11.SwitchLight)
        End Using
    End Sub

    <Test>
    Public Sub AboutShowsTheProgramsTitleVersionCopyrightAndDescription()
        ' My.Application.Info describes the entry assembly: the program when it runs, the test runner here.
        Dim info = GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The runner's assembly info is kept so the Finally block can put it back for the other
        ' tests.
        Dim runner = info.GetValue(RenvaTro.My.MyProject.Application)
        info.SetValue(RenvaTro.My.MyProject.Application, New ApplicationServices.AssemblyInfo(GetType(AboutBox1).Assembly))
        Try
            main.ts_About.PerformClick()
            Using f = Application.OpenForms.OfType(Of AboutBox1).Last
                Assert.AreEqual("About RenvaTro", f.Text)
                Assert.AreEqual("Version " & GetType(AboutBox1).Assembly.GetName.Version.ToString, f.LabelVersion.Text)
                Assert.AreEqual("Copyright © RenvaTro", f.LabelCopyright.Text)
                StringAssert.StartsWith("Medical and dental scheme administration", f.TextBoxDescription.Text)
            End Using
        Finally
            ' Restored even when an assertion fails.
            info.SetValue(RenvaTro.My.MyProject.Application, runner)
        End Try
    End Sub
End Class
