''' <summary>Rule Management > Clinical rule management: rules of each type added through the panels.</summary>
<TestFixture>
Public Class ClinRulesTests
    ''' <summary>
    ''' One main form is shared by every test in the fixture: it is started once logged in as admin
    ''' and disposed after the last test. Rule screens open as its MDI children.
    ''' </summary>
    Private main As RENVATRO_Main
    ''' <summary>
    ''' Shared random source for tariff codes.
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

    ''' <summary>A new numeric tariff code in tblTariff (lab quantities key on it as a number).</summary>
    Private Function NewTariff() As String
        ' Next excludes its upper bound, so every code has eight digits. The code is numeric
        ' because the lab test reads it back with CLng. No check is made against existing codes.
        Dim code As String = CStr(Rnd.Next(10000000, 99999999))
        TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc) VALUES (@p0, 'clinical rule test')", code)
        Return code
    End Function

    ''' <summary>Picks the tariff in the tariff grid of the open screen f, or of the screen opened from the menu.</summary>
    Private Function Pick(ByVal code As String, Optional ByVal f As frmClinRule = Nothing) As frmClinRule
        If f Is Nothing Then
            ' The menu opens a rule screen, and Last takes the newest open frmClinRule.
            main.ts_RulesClinical.PerformClick()
            f = main.MdiChildren.OfType(Of frmClinRule).Last
        End If
        Dim g = f.DataGridView1
        ' Focus moves to the rule grid, and the tariff grid's current cell is cleared before it is
        ' refocused. Choosing the tariff's row is then always a change from no current cell,
        ' whatever row was current before.
        f.DataGridView3.Focus()
        g.CurrentCell = Nothing
        g.Focus()
        ' First throws if the grid lists no row whose first cell equals the code.
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = code).Cells(0)
        Return f
    End Function

    ''' <summary>Add mode for the picked tariff: the rule types chosen in the list, their panels shown.</summary>
    Private Function AddRules(ByVal f As frmClinRule, ByVal ParamArray types() As String) As frmClinRule
        For Each r As DataGridViewRow In f.DataGridView2.Rows
            ' Rows whose tValue is one of the given types are selected and every other row is
            ' deselected, so earlier choices do not carry over.
            r.Selected = types.Contains(CStr(r.Cells("tValue").Value))
        Next
        f.Button1.PerformClick()
        Return f
    End Function

    ''' <summary>Each saved rule as "type|tParm1|..|tParm8|message code".</summary>
    Private Function Saved(ByVal code As String) As String
        ' ORDER BY ID returns the rules in the order they were saved.
        Dim t = TestDb.Table("SELECT tCRType, tParm1, tParm2, tParm3, tParm4, tParm5, tparm6, tparm7, tParm8, tNormalMessage FROM tblClinRule WHERE tTariffCode = @p0 ORDER BY ID", code)
        ' Fields are joined with "|", DBNull becomes empty and rows are joined with line feeds.
        ' For example, "Age|12|<|Years||||||400" is an Age rule of parameters 12, <, Years with
        ' message 400. No rules gives "".
        Return String.Join(vbLf, t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) If(IsDBNull(v), "", CStr(v))))))
    End Function

    Private Shared Sub Click(ByVal c As Control)
        ' Label has no PerformClick, so its protected OnClick is called through reflection.
        c.GetType.GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Function MsgId(ByVal msg As String) As Long
        ' Message codes are looked up in tblValueList under the descriptor CRNormalMsg. No match
        ' gives Nothing, which CLng turns into 0.
        Return CLng(TestDb.Scalar("SELECT id FROM tblValueList WHERE tDescriptor = 'CRNormalMsg' AND tDes1 = @p0", msg))
    End Function

    <Test>
    Public Sub AgeRuleSaved()
        Dim code = NewTariff()
        ' Choosing two types shows both panels at once. The Dialogs scope answers Yes.
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "Age Restriction", "Quantity Restrictions")
            Assert.IsTrue(f.Panel152.Visible)
            ' "Less Than" is stored as "<", and the age is stored before the operator.
            f.ComboBox1.SelectedItem = "Less Than" : f.TextBox1.Text = "12" : f.ComboBox2.SelectedItem = "Years"
            ' Moving focus off TextBox1 lets its leave-time checks run, the same checks
            ' InvalidEntriesStopTheSave triggers.
            f.TextBox2.Focus()
            ' The quantity rule saved with it is given no message.
            f.TextBox12.Text = "2" : f.TextBox19.Text = "6" : f.ComboBox7.SelectedItem = "Months"
            f.Button2.PerformClick()
            ' A save hides the panels and lists both new rules in DataGridView3.
            Assert.IsFalse(f.Panel152.Visible)
            Assert.AreEqual(2, f.DataGridView3.Rows.Count)
        End Using
        Assert.AreEqual("Age|12|<|Years||||||400" & vbLf & "QtyRes|2|6|Months||||||", Saved(code))
        ' The age rule's FK_MesCodeID is the value-list id of message 400, and the quantity rule's
        ' is 0.
        Assert.AreEqual({MsgId("400"), 0L}, TestDb.Table("SELECT FK_MesCodeID FROM tblClinRule WHERE tTariffCode = @p0 ORDER BY ID", code).Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
    End Sub

    <Test>
    Public Sub CombinationRulesSavedOneAfterTheOther()
        ' other is the partner tariff both combination rules name, and second is a further tariff
        ' picked on the same screen.
        Dim code = NewTariff(), other = NewTariff(), second = NewTariff()
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "Combination validations")
            ' "Yes" with a period of 6 Months is stored as NT-TP, with the period in tParm1 and
            ' tParm2 and the partner in tParm8.
            f.TextBox6.Text = other : f.ComboBox4.SelectedItem = "Yes" : f.TextBox5.Text = "6" : f.ComboBox3.SelectedItem = "Months"
            f.TextBox7.Focus()
            f.Button2.PerformClick()
            ' Passing f picks the second tariff on the screen that is already open, rather than
            ' opening another from the menu.
            AddRules(Pick(second, f), "Combination validations")
            ' Ticking CheckBoxPCL with no period gives NT-PCL and leaves the period parameters
            ' empty.
            f.TextBox6.Focus() : f.TextBox6.Text = other : f.CheckBoxPCL.Checked = True
            f.TextBox7.Focus()
            f.Button2.PerformClick()
        End Using
        Assert.AreEqual("Combo|6|Months|||||NT-TP|" & other & "|443", Saved(code))
        Assert.AreEqual("Combo|||||||NT-PCL|" & other & "|443", Saved(second))
    End Sub

    <Test>
    Public Sub QuantityRuleSaved()
        Dim code = NewTariff()
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "Quantity Restrictions")
            f.TextBox12.Text = "2" : f.TextBox19.Text = "6" : f.ComboBox7.SelectedItem = "Months"
            f.TextBox11.Focus()
            f.Button2.PerformClick()
        End Using
        ' Saved on its own, the quantity rule gets message 417. Saved alongside an age rule, it
        ' got none.
        Assert.AreEqual("QtyRes|2|6|Months||||||417", Saved(code))
    End Sub

    <Test>
    Public Sub OtherRuleSaved()
        Dim code = NewTariff(), other = NewTariff()
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "Other Restrictions")
            ' "Must follow" is stored as MF, with 30 Days in tParm1 and tParm2 and the other
            ' tariff in tParm8.
            f.ComboBox11.SelectedItem = "Must follow" : f.TextBox16.Text = other : f.TextBox15.Text = "30" : f.ComboBox9.SelectedItem = "Days"
            f.TextBox13.Focus()
            f.Button2.PerformClick()
        End Using
        Assert.AreEqual("Other|30|Days|||||MF|" & other & "|413", Saved(code))
    End Sub

    <Test>
    Public Sub RequirementRuleSaved()
        Dim code = NewTariff()
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "Requirement validation")
            ' The two Yes/No choices go to tParm1 and tParm2, and the tooth list "11,12" goes to
            ' tParm8.
            f.ComboBox5.SelectedItem = "Yes" : f.ComboBox6.SelectedItem = "No" : f.TextBox18.Text = "11,12"
            f.TextBox8.Focus()
            f.Button2.PerformClick()
        End Using
        Assert.AreEqual("Req|Yes|No||||||11,12|448", Saved(code))
    End Sub

    <Test>
    Public Sub LaboratoryRulesSavedWithQuantities()
        Dim code = NewTariff(), lab = NewTariff(), addOn = NewTariff(), notWith = NewTariff()
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "Laboratory Restrictions")
            ' Each frmClinAdditional that appears gets its first row's quantity set and is
            ' confirmed. Its Tag names the textbox that opened it: quantity 2 for TextBox23 and 1
            ' for any other. A form of another type would make CType throw.
            d.OnForm = Sub(frm)
                           Dim a = CType(frm, frmClinAdditional), g = a.DataGridView1
                           g.Focus() : g.CurrentCell = g.Rows(0).Cells("NQtyDataGridViewTextBoxColumn")
                           g.BeginEdit(True) : g.EditingControl.Text = If(a.Tag = "TextBox23", "2", "1")
                           a.OK_Button.Focus() : a.OK_Button.PerformClick()
                       End Sub
            ' Each box is focused before it is filled, so its entry is handled as the user's would
            ' be.
            f.TextBox23.Focus() : f.TextBox23.Text = lab
            f.TextBox24.Focus() : f.TextBox24.Text = addOn
            f.TextBox22.Focus() : f.TextBox22.Text = notWith
            f.TextBox20.Focus()
            f.Button2.PerformClick()
        End Using
        ' The three boxes give three rules, Lab Codes, Lab Add and Lab NT, each with its tariff in
        ' tParm8 and message 460.
        Assert.AreEqual(String.Format("Lab Codes||||||||{0}|460{3}Lab Add||||||||{1}|460{3}Lab NT||||||||{2}|460", lab, addOn, notWith, vbLf), Saved(code))
        Assert.AreEqual(MsgId("460"), TestDb.Scalar("SELECT MAX(FK_MesCodeID) FROM tblClinRule WHERE tTariffCode = @p0", code))
        ' Quantity rows are keyed by the rule tariff as a number, and only the lab and add-on
        ' codes get one.
        Dim info = TestDb.Table("SELECT fk_TariffID, nQty, tStatus, tType FROM tblClinRuleAddInfo WHERE fk_ClinRuleID = @p0 ORDER BY id", CLng(code))
        Assert.AreEqual(lab & "|2|A|Lab Codes" & vbLf & addOn & "|1|A|Lab Add", String.Join(vbLf, info.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray))))
    End Sub

    <Test>
    Public Sub TariffPerTypeRuleSaved()
        Dim code = NewTariff(), other = NewTariff()
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "TariffPerType")
            ' The type panel starts with the picked tariff in TextBox28.
            Assert.AreEqual(code, f.TextBox28.Text)
            f.ComboBox14.Text = "Crown" : f.TextBox25.Text = other
            f.Button2.PerformClick()
        End Using
        Assert.AreEqual("TarPerType|Crown|||||||" & other & "|484", Saved(code))
    End Sub

    <Test>
    Public Sub DuplicateRuleIsSavedOnlyWhenConfirmed()
        Dim code = NewTariff()
        ' An Age rule for the tariff already exists, so any new Age rule counts as a duplicate.
        TestDb.Exec("INSERT INTO tblClinRule (tTariffCode, tCRType, tParm1, tStatus) VALUES (@p0, 'Age', '5', 'Add')", code)
        ' The first answer is No, so the duplicate warning declines the save and the count stays
        ' at 1.
        Using d As New Dialogs(DialogResult.No), f = AddRules(Pick(code), "Age Restriction")
            f.ComboBox1.SelectedItem = "More Than" : f.TextBox1.Text = "6" : f.ComboBox2.SelectedItem = "Years"
            f.Button2.PerformClick()
            Assert.AreEqual("You are trying to save a duplicate -Age- Test.  Are you sure?", d.Messages.Last)
            Assert.AreEqual(1, TestDb.Scalar("SELECT COUNT(*) FROM tblClinRule WHERE tTariffCode = @p0", code))
            ' Switching the answer to Yes lets the second click save.
            d.Answer = DialogResult.Yes
            f.Button2.PerformClick()
        End Using
        ' The confirmed duplicate is stored with "More Than" as ">" and without a message code.
        Assert.AreEqual("Age|5||||||||" & vbLf & "Age|6|>|Years||||||", Saved(code))
    End Sub

    <Test>
    Public Sub InvalidEntriesStopTheSave()
        Dim code = NewTariff()
        Using d As New Dialogs(DialogResult.Yes), f = AddRules(Pick(code), "Age Restriction", "Combination validations", "Other Restrictions", "TariffPerType")
            ' Each tuple is a control, the bad text typed into it and the error the ErrorProvider
            ' should show for it.
            For Each c In {Tuple.Create(Of Control, String, String)(f.TextBox1, "1a", "The age must a numerical value"),
                           Tuple.Create(Of Control, String, String)(f.TextBox6, "NOSUCH", "Invalid tariff code entered near tariff NOSUCH"),
                           Tuple.Create(Of Control, String, String)(f.TextBox16, "NOSUCH", "Invalid tariff code entered near tariff NOSUCH"),
                           Tuple.Create(Of Control, String, String)(f.TextBox25, "", "Value must be entered")}
                c.Item1.Text = c.Item2 : c.Item1.Focus()
                ' Trying to move focus to Save fails validation, so focus stays on the control's
                ' panel.
                f.Button2.Focus()
                Assert.AreSame(c.Item1.Parent, f.ActiveControl, "the panel keeps the focus")
                Assert.AreEqual(c.Item3, f.ErrorProvider1.GetError(c.Item1))
                ' Every panel except the Tariff per Type one is dismissed through its label
                ' captioned X. After that, the final save reports only the Tariff per Type panel,
                ' and nothing is stored.
                If c.Item1 IsNot f.TextBox25 Then Click(c.Item1.Parent.Controls.OfType(Of Label).First(Function(l) l.Text = "X"))
            Next
            f.Button2.PerformClick()
            Assert.AreEqual("Could not save the Tariff per Type details due to errors", d.Messages.Last)
        End Using
        Assert.AreEqual("", Saved(code))
    End Sub

    <Test>
    Public Sub RuleEditedInTheGrid()
        Dim code = NewTariff()
        ' The time unit is stored in tParm3. Both rules are inserted directly, so the grid shows
        ' them as soon as the tariff is picked.
        TestDb.Exec("INSERT INTO tblClinRule (tTariffCode, tCRType, tParm1, tParm3, tStatus) VALUES (@p0, 'QtyRes', '1', 'Days', 'Add')", code)
        TestDb.Exec("INSERT INTO tblClinRule (tTariffCode, tCRType, tParm1, tParm3, tStatus) VALUES (@p0, 'Age', '2', 'Years', 'Add')", code)
        Using d As New Dialogs(DialogResult.Yes), f = Pick(code)
            Dim g = f.DataGridView3
            Assert.IsTrue(g.Visible)
            g.Focus()
            ' Cell 6 edits the first rule's tParm3.
            g.CurrentCell = g.Rows(0).Cells(6)
            g.BeginEdit(True) : g.EditingControl.Text = "Fortnight"
            ' "Fortnight" is refused: EndEdit returns False, and a message names the valid units.
            Assert.IsFalse(g.EndEdit())
            Assert.AreEqual("Invalid value entered Only Days, Weeks, Months or Years are valid values", d.Messages.Last)
            g.EditingControl.Text = "Weeks"
            ' Moving to the second row commits "Weeks" on the first, and the second rule's "Years"
            ' is left as it was.
            g.CurrentCell = g.Rows(1).Cells(6)
        End Using
        Assert.AreEqual("QtyRes|1||Weeks||||||" & vbLf & "Age|2||Years||||||", Saved(code))
    End Sub
End Class
