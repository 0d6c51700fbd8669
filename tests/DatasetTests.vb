''' <summary>
''' The typed DataSets: each adapter a form uses fills from rows the test inserts, and a changed typed
''' row is written back through the adapter's Update.
''' </summary>
<TestFixture>
Public Class DatasetTests
    ''' <summary>
    ''' Each entry holds one SQL statement followed by its parameters. Remove queues entries during
    ''' a test, and RemoveSharedRows runs them afterwards.
    ''' </summary>
    Private ReadOnly Later As New List(Of Object())

    ''' <summary>Rows in lists other screens read (roles, menus, value lists) go again after the test.</summary>
    <TearDown>
    Public Sub RemoveSharedRows()
        ' Runs after each test, even one that failed partway. The statements run in the order they
        ' were queued.
        For Each a In Later
            ' Element 0 is the SQL, and the remaining elements become its parameter array, so @p0
            ' is the first value after the statement.
            TestDb.Exec(CStr(a(0)), a.Skip(1).ToArray)
        Next
        ' Cleared so that the next test run in this fixture instance does not repeat these
        ' deletes.
        Later.Clear()
    End Sub

    Private Sub Remove(ByVal sql As String, ByVal ParamArray args() As Object)
        ' Builds one flat Object array. For example, Remove("DELETE ... @p0", "x") stores {"DELETE
        ' ...", "x"}.
        Later.Add({CObj(sql)}.Concat(args).ToArray)
    End Sub

    Private Shared Function NewId(ByVal sql As String, ByVal ParamArray args() As Object) As Long
        ' Appending SCOPE_IDENTITY to the same batch returns the identity value of the row this
        ' insert just created. CLng turns the numeric result into the Long id that later inserts
        ' use as a foreign key.
        Return CLng(TestDb.Scalar(sql & "; SELECT SCOPE_IDENTITY()", args))
    End Function

    ''' <summary>The one row of the table whose column holds the value.</summary>
    Private Shared Function One(Of R As DataRow)(ByVal t As TypedTableBase(Of R), ByVal col As String, ByVal value As Object) As R
        ' Deleted rows are skipped because their field values cannot be read. Comparing ToString
        ' forms lets a Long id match whatever value type a caller passes, e.g. 42L against 42.
        Dim found = t.Where(Function(x) x.RowState <> DataRowState.Deleted AndAlso x(col).ToString = value.ToString).ToList
        ' Fails with a message naming the table, column and value whenever there are zero matches
        ' or more than one.
        Assert.AreEqual(1, found.Count, t.TableName & " rows with " & col & " = " & value.ToString)
        Return found(0)
    End Function

    ''' <summary>A new code of eight characters (tariff codes, practice numbers).</summary>
    Private Shared Function Code(Optional ByVal length As Integer = 8) As String
        ' Takes the first length characters of a unique value. Code(7) is used for practice
        ' numbers, and the default of 8 for tariff and member codes.
        Return TestDb.Unique("").Substring(0, length)
    End Function

    <Test>
    Public Sub Security()
        Dim u As String = TestDb.Unique("sec")
        ' The deletes are queued before anything is inserted, so cleanup still happens if an
        ' insert or an assertion fails later. Deleting rows that were never written does nothing.
        Remove("DELETE FROM Roles WHERE RoleName = @p0", u)
        Remove("DELETE FROM ControlsToRoles WHERE MainMenuItem = @p0", u)
        Remove("DELETE FROM ControlsToUsers WHERE UserName = @p0", u)
        Remove("DELETE FROM Users WHERE Name = @p0", u)
        ' RoleID is given explicitly so that the assertion below can check the adapter maps that
        ' column. RoleSeed starts at 10 and the Update later sets it to 12.
        TestDb.Exec("INSERT INTO Roles (RoleID, RoleName, RoleSeed) VALUES (91, @p0, 10)", u)
        TestDb.Exec("INSERT INTO Users (Name, Pwd, Status, NewPwd) VALUES (@p0, 'x', 50, 1)", u)
        ' Invisible is stored as 1 and is expected back from the typed column as True.
        TestDb.Exec("INSERT INTO ControlsToRoles (FKRole, MainMenuItem, Description, Invisible, Disabled) VALUES (0, @p0, 'd', 1, 0)", u)
        TestDb.Exec("INSERT INTO ControlsToUsers (UserName, MainMenuItem, SubMenuItem) VALUES (@p0, 'ts_HCP', 'sub')", u)
        Dim ds As New dsSecurity
        Dim roles As New dsSecurityTableAdapters.RolesTableAdapter
        roles.Fill(ds.Roles)
        Dim role = One(ds.Roles, "RoleName", u)
        Assert.AreEqual(91, role("RoleID"))
        ' The adapter is only needed for this one Fill, so it is created and discarded inline.
        Call New dsSecurityTableAdapters.UsersTableAdapter().Fill(ds.Users)
        Assert.AreEqual(50L, One(ds.Users, "Name", u)("Status"))
        Call New dsSecurityTableAdapters.ControlsToRolesTableAdapter().Fill(ds.ControlsToRoles)
        Assert.AreEqual(True, One(ds.ControlsToRoles, "MainMenuItem", u)("Invisible"))
        ' Only this adapter filters in SQL, by user name. The other three fill whole tables, and
        ' One picks this test's row out of them.
        Call New dsSecurityTableAdapters.ControlsToUsersTableAdapter().FillByUserName(ds.ControlsToUsers, u)
        Assert.AreEqual("sub", One(ds.ControlsToUsers, "UserName", u)("SubMenuItem"))
        role("RoleSeed") = 12
        ' The roles adapter is kept in a variable so that the same instance can write the changed
        ' RoleSeed back.
        roles.Update(ds.Roles)
        Assert.AreEqual(12, TestDb.Scalar("SELECT RoleSeed FROM Roles WHERE RoleName = @p0", u))
    End Sub

    <Test>
    Public Sub ValueLists()
        Dim list As String = TestDb.Unique("vl")
        ' Two rows under one new descriptor, distinguished by tDes1 values A and B.
        TestDb.Exec("INSERT INTO tblValueList (tDescriptor, tDes1, tValue) VALUES (@p0, 'A', 'first'), (@p0, 'B', 'second')", list)
        Dim ds As New dsValueLists, ta As New dsValueListsTableAdapters.tblValueListTableAdapter
        ta.Fill(ds.tblValueList)
        ' Fill returns every list, so only the rows with this test's descriptor are counted.
        Assert.AreEqual(2, ds.tblValueList.Count(Function(r) r("tDescriptor").ToString = list))
        ' The filtered Fill replaces the earlier rows. CollectionAssert.AreEqual compares in
        ' order, so the query must return "first" before "second".
        ta.FillByDescriptor(ds.tblValueList, list)
        CollectionAssert.AreEqual({"first", "second"}, ds.tblValueList.Select(Function(r) r("tValue")).ToArray)
        ta.FillByDescriptorDes1(ds.tblValueList, list, "B")
        ' FillByDescriptorDes1 narrows the table to the B row, so Single fails if more than one
        ' row comes back.
        Dim row = ds.tblValueList.Single
        row("tValue") = "changed"
        ta.Update(ds.tblValueList)
        Assert.AreEqual("changed", TestDb.Scalar("SELECT tValue FROM tblValueList WHERE tDescriptor = @p0 AND tDes1 = 'B'", list))
    End Sub

    <Test>
    Public Sub TariffAdd()
        Dim t As String = Code()
        Dim tt As New dsTariffAddTableAdapters.tblTariffTableAdapter
        For Each y As Integer In {2008, 2009}
            ' Two rows for the same code, each active from 1 January to 31 December of its year.
            ' The y - 1900D argument gives 108 for 2008 and 109 for 2009. The last number, 6, is
            ' the value later read back as fk_Hitteration.
            Assert.AreEqual(1, tt.Insert(t, "Year " & y, 2D, New Date(y, 1, 1), New Date(y, 12, 31), "F", "P", "54", y - 1900D, 0, 0, 0, "Y", "N", "N", "Y", "N", "N", "Y", "N", "Y", 1, 2, 3, 4, 5, 6, "N"))
        Next
        Dim ds As New dsTariffAdd
        tt.FillByDistinctTariff(ds.tblTariff, t)
        ' Rows(1) is the second row returned, so the distinct query must put 2008 before 2009.
        Assert.AreEqual("Year 2009", ds.tblTariff.Rows(1)("tTariffDesc"))
        ' 1 February 2009 lies only inside the 2009 row's range, so Single expects one row and an
        ' amount of 109 (2009 minus 1900).
        tt.FillByTariffDicipline(ds.tblTariff, t, "54", #2/1/2009#)
        Assert.AreEqual(109D, ds.tblTariff.Single()("nTariffNHRPLAmt"))
        Assert.AreEqual(6, ds.tblTariff(0)("fk_Hitteration"))
        ' Discipline "99" matches neither row, so the table comes back empty. This also shows the
        ' Fill replaced the previous row.
        tt.FillByTariffDicipline(ds.tblTariff, t, "99", #2/1/2009#)
        Assert.AreEqual(0, ds.tblTariff.Count)
        ' 1 June 2008 selects only the 2008 row, whose amount is then changed from 108 to 110 and
        ' written back.
        tt.FillByTariff(ds.tblTariff, t, #6/1/2008#)
        ds.tblTariff.Single()("nTariffNHRPLAmt") = 110D
        tt.Update(ds.tblTariff)
        Assert.AreEqual(110D, TestDb.Scalar("SELECT nTariffNHRPLAmt FROM tblTariff WHERE tTariffCode = @p0 AND tTariffDesc = 'Year 2008'", t))
        ' The modifier is active from 2008-01-01 to 2010-01-01, and the three date lookups below
        ' are tested against this range.
        TestDb.Exec("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate, fPercentageInd, nNHRPLamt) VALUES ('0009', @p0, '2008-01-01', '2010-01-01', 'N', 5)", t)
        Dim tm As New dsTariffAddTableAdapters.tblModifierTableAdapter
        tm.Fill(ds.tblModifier)
        ' Called only for its check that exactly one modifier row exists for this tariff after an
        ' unfiltered Fill.
        One(ds.tblModifier, "tTariffCode", t)
        ' 1 June 2009 falls inside the modifier's active range.
        tm.FillByTariff(ds.tblModifier, t, #6/1/2009#)
        Dim m = ds.tblModifier.Single
        Assert.AreEqual("0009", m("tModifierCode"))
        m("nNHRPLamt") = 7.5D
        tm.Update(ds.tblModifier)
        Assert.AreEqual(7.5D, TestDb.Scalar("SELECT nNHRPLamt FROM tblModifier WHERE tTariffCode = @p0", t))
        ' 1 June 2011 is after the inactive date, so no modifier is returned.
        tm.FillByTariff(ds.tblModifier, t, #6/1/2011#)
        Assert.AreEqual(0, ds.tblModifier.Count)
    End Sub

    <Test>
    Public Sub Admin()
        Dim nappi As String = Code()
        Dim ta As New dsAdminTableAdapters.tblMedTableAdapter
        ' Insert's return value is not checked here. The Fill and One below confirm that the row
        ' exists exactly once.
        ta.Insert(nappi, "Amoxil", 250D, "mg", 20D, "tab", "s", Today, Today, Today, Today, "N", "G1", "Generic", "Maker", "M1", "Y", "N", "N", "N", 12.5D, 1.75D, "S")
        Dim ds As New dsAdmin
        ta.Fill(ds.tblMed)
        Dim m = One(ds.tblMed, "tNappiCode", nappi)
        Assert.AreEqual("Amoxil", m.tName)
        ' 12.5 is the second-to-last decimal passed to Insert, and it is expected back in the
        ' typed Amt property.
        Assert.AreEqual(12.5D, m.Amt)
        m.tName = "Amoxil 2"
        ta.Update(ds.tblMed)
        Assert.AreEqual("Amoxil 2", TestDb.Scalar("SELECT tName FROM tblMed WHERE tNappiCode = @p0", nappi))
        ' The row's id is passed as both trailing parameters. The strength change from 250 to 500
        ' is what the query below checks.
        ta.UpdatebyID(nappi, "Amoxil 3", 500D, "mg", 20D, "tab", "s", Today, Today, Today, Today, "N", "G1", "Generic", "Maker", "M1", "Y", "N", "N", "N", 13D, 1.75D, "S", CInt(m.id), CInt(m.id))
        Assert.AreEqual(500D, TestDb.Scalar("SELECT nStrength FROM tblMed WHERE tNappiCode = @p0", nappi))
        ' After deletion by id, no row with the code should remain.
        ta.DeletePerID(CInt(m.id))
        Assert.AreEqual(0, TestDb.Scalar("SELECT COUNT(*) FROM tblMed WHERE tNappiCode = @p0", nappi))
    End Sub

    <Test>
    Public Sub LabProtcol()
        Dim t As String = Code()
        ' The tariff row supplies the description "Crown" that the distinct protocol list is
        ' expected to show for this code.
        TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc) VALUES (@p0, 'Crown')", t)
        TestDb.Exec("INSERT INTO tblLabProtocol (tTariffCode, tComboCode, tPrimaryIndicator, tUnits, tCompulsary, SeqNo) VALUES (@p0, '8099', 'P', 1.5, 'Y', 1)", t)
        Dim ds As New dsLabProtcol
        Call New dsLabProtcolTableAdapters.lstDistinctLabProtocolTableAdapter().Fill(ds.lstDistinctLabProtocol)
        Assert.AreEqual("Crown", One(ds.lstDistinctLabProtocol, "tTariffCode", t)("tTariffDesc"))
        Dim ta As New dsLabProtcolTableAdapters.tblLabProtocolTableAdapter
        ta.Fill(ds.tblLabProtocol)
        Dim p = One(ds.tblLabProtocol, "tTariffCode", t)
        ' 1.5 is inserted as a literal and comes back as a Decimal in the typed column.
        Assert.AreEqual(1.5D, p("tUnits"))
        p("tComboCode") = "8100"
        ta.Update(ds.tblLabProtocol)
        Assert.AreEqual("8100", TestDb.Scalar("SELECT tComboCode FROM tblLabProtocol WHERE tTariffCode = @p0", t))
    End Sub

    <Test>
    Public Sub SchemeLimit()
        ' Masking with &H7FFFFFFF clears the sign bit, so the hash becomes a non-negative whole
        ' number. For example, a hash of -5 becomes 2147483643.
        Dim scheme As String = CStr(Guid.NewGuid.GetHashCode And &H7FFFFFFF), t As String = Code(), msg As String = TestDb.Unique("m") ' a number, as frmSchemeLimit filters it
        ' The message row sits in the shared value list, so it is queued for removal. The scheme
        ' limit and tariff rows use codes no other test shares.
        Remove("DELETE FROM tblValueList WHERE tDes1 = @p0", msg)
        TestDb.Exec("INSERT INTO tblValueList (tDescriptor, tDes1, tValue) VALUES ('SLNormalMsg', @p0, 'Limit')", msg)
        TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc) VALUES (@p0, 'Scaling')", t)
        TestDb.Exec("INSERT INTO tblSchemeLimit (tTariffCode, tCRType, tParm1, tNormalMessage, tSchemeCode) VALUES (@p0, 'QtyRes', '2', @p1, @p2)", t, msg, scheme)
        ' With constraints off, the typed tables do not raise constraint errors while partial or
        ' unrelated rows are loaded.
        Dim ds As New dsSchemeLimit With {.EnforceConstraints = False}
        Dim ta As New dsSchemeLimitTableAdapters.tblSchemeLimitTableAdapter
        ta.Fill(ds.tblSchemeLimit)
        Dim l = One(ds.tblSchemeLimit, "tSchemeCode", scheme)
        ' The typed table exposes the key as ID_SchemeLimit1. The database column is
        ' ID_SchemeLimit, and the two must hold the same value.
        Assert.AreEqual(TestDb.Scalar("SELECT ID_SchemeLimit FROM tblSchemeLimit WHERE tSchemeCode = @p0", scheme), l("ID_SchemeLimit1"))
        Assert.AreEqual(t, l("tTariffCode"))
        l("tParm1") = "3"
        ta.Update(ds.tblSchemeLimit)
        Assert.AreEqual("3", TestDb.Scalar("SELECT tParm1 FROM tblSchemeLimit WHERE tSchemeCode = @p0", scheme))
        Call New dsSchemeLimitTableAdapters.lstDistinctTariffTableAdapter().Fill(ds.lstDistinctTariff)
        Assert.AreEqual("Scaling", One(ds.lstDistinctTariff, "tTariffCode", t)("Des"))
        ' FillBySLOnly is expected to return only rows with the SLNormalMsg descriptor. The All
        ' check below fails if any other descriptor gets in.
        Call New dsSchemeLimitTableAdapters.tblValueListTableAdapter().FillBySLOnly(ds.tblValueList)
        Assert.AreEqual("Limit", One(ds.tblValueList, "tDes1", msg)("tValue"))
        Assert.IsTrue(ds.tblValueList.All(Function(r) r("tDescriptor").ToString = "SLNormalMsg"))
    End Sub

    <Test>
    Public Sub DashBoard()
        ' The test expects FillByITooth to include a database with this name.
        Dim opt As String = TestDb.Unique("opt"), db As String = TestDb.Unique("db_ITooth_")
        Remove("DELETE FROM BackupHistory WHERE database_name = @p0", db)
        ' The option name doubles as the lookup key in lstMemberNumbers, and the returned scheme
        ' id links the member rows.
        Dim scheme = NewId("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOtionName) VALUES (@p0, 'Dash', @p0)", opt)
        ' Two members under the scheme, so NoOfContract is expected to be 2.
        TestDb.Exec("INSERT INTO tblMemScheme (FK_SchemeID, tMemNumber) VALUES (@p0, 'a'), (@p0, 'b')", scheme)
        ' Two backups, finished 9 days and 3 days ago. The expected 3 days means the view counts
        ' from the most recent backup.
        TestDb.Exec("INSERT INTO BackupHistory (database_name, backup_finish_date) VALUES (@p0, @p1), (@p0, @p2)", db, Now.AddDays(-9), Now.AddDays(-3))
        Dim ds As New dsDashBoard
        Call New dsDashBoardTableAdapters.lstMemberNumbersTableAdapter().Fill(ds.lstMemberNumbers)
        Assert.AreEqual(2, One(ds.lstMemberNumbers, "tOtionName", opt)("NoOfContract"))
        Call New dsDashBoardTableAdapters.ViewLastBackupTableAdapter().FillByITooth(ds.ViewLastBackup)
        Assert.AreEqual(3, One(ds.ViewLastBackup, "DataBase", db)("Days_since_last_Backup"))
    End Sub
    <Test>
    Public Sub GenClaim()
        Dim type As String = TestDb.Unique("imp")
        TestDb.Exec("INSERT INTO tblGenDefaults (tImpType, nSchemeNo, nLastBatchNo, tImpConv_Account, tExcelloIndicator) VALUES (@p0, 3, 41, 'Acc', 'GEN')", type)
        Dim ds As New dsGenClaim, ta As New dsGenClaimTableAdapters.tblGenDefaultsTableAdapter
        ta.Fill(ds.tblGenDefaults)
        Assert.AreEqual(41L, One(ds.tblGenDefaults, "tImpType", type).nLastBatchNo)
        ' GetDataBy returns a new table rather than filling ds, so its single row is read
        ' directly.
        Dim d = ta.GetDataBy(type).Single
        Assert.AreEqual("Acc", d.tImpConv_Account)
        ta.FillByImpType(ds.tblGenDefaults, type)
        ' The number goes from 41 to 42, and the query afterwards confirms Update wrote it.
        ds.tblGenDefaults.Single.nLastBatchNo = 42
        ta.Update(ds.tblGenDefaults)
        Assert.AreEqual(42L, TestDb.Scalar("SELECT nLastBatchNo FROM tblGenDefaults WHERE tImpType = @p0", type))
    End Sub

    <Test>
    Public Sub Rules()
        ' The tag goes into the shared value list and is queued for removal. The code is only used
        ' in this scheme's row.
        Dim code As String = TestDb.Unique("R"), tag As String = TestDb.Unique("s")
        Remove("DELETE FROM tblValueList WHERE tDes1 = @p0", tag)
        TestDb.Exec("INSERT INTO tblValueList (tDescriptor, tDes1, tValue) VALUES ('Scheme', @p0, 'Rule scheme')", tag)
        Dim scheme = NewId("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption, tOtionName, tStatus) VALUES (@p0, 'Rules', 'O1', 'Opt', 'Active')", code)
        Dim ds As New dsRules With {.EnforceConstraints = False}
        Dim st As New dsRulesTableAdapters.tblSchemeTableTableAdapter
        st.Fill(ds.tblSchemeTable)
        ' tPickList is expected to combine scheme name and option name as "Rules - Opt".
        Assert.AreEqual("Rules - Opt", One(ds.tblSchemeTable, "id", scheme).tPickList)
        Call New dsRulesTableAdapters.lstSchemesTableAdapter().Fill(ds.lstSchemes)
        Assert.AreEqual(code, One(ds.lstSchemes, "id", scheme)("tSchemeCode"))
        Call New dsRulesTableAdapters.tblValueListTableAdapter().FillByScheme(ds.tblValueList)
        Assert.AreEqual("Rule scheme", One(ds.tblValueList, "tDes1", tag)("tValue"))
        Dim hd As New dsRulesTableAdapters.tblRuleHeaderTableAdapter, dt As New dsRulesTableAdapters.tblRuleDetailTableAdapter
        hd.Insert("R1", "Rule one", "P1", #1/1/2020#, #12/31/2030#, scheme, "Service", "01", "A", "Sub")
        ' Insert does not hand back the new id, so it is read as the highest header id for this
        ' scheme.
        Dim header As Long = CLng(TestDb.Scalar("SELECT MAX(id) FROM tblRuleHeader WHERE FK_SchemeId = @p0", scheme))
        ' GetLastId only has to be at least this header's id, so an equal or greater value passes.
        Assert.GreaterOrEqual(hd.GetLastId.Value, header)
        ' The detail's first amount, 1000, is the value lstRuleView is expected to show as
        ' tbClaimMax.
        dt.Insert(header, "Y", 1000D, 500D, 800D, 10D, 0D, 0D, 0D, 0D, 0D, "N", "", "N", "N")
        Dim lv As New dsRulesTableAdapters.lstRuleViewTableAdapter
        ' FillByScheme restricts the view to this scheme, which has exactly one rule.
        lv.FillByScheme(ds.lstRuleView, scheme)
        Assert.AreEqual(1000D, ds.lstRuleView.Single()("tbClaimMax"))
        lv.Fill(ds.lstRuleView)
        Assert.AreEqual("R1", One(ds.lstRuleView, "FK_RuleHeaderID", header)("tbRuleCode"))
        Call New dsRulesTableAdapters.lstRuleDetailsTableAdapter().Fill(ds.lstRuleDetails)
        Assert.AreEqual("Rule one", One(ds.lstRuleDetails, "id", header).tbRuleName)
        ' UpdateNew takes the header id as its last parameter and renames "Rule one" to "Rule 1".
        ' The Fill below reads the change back.
        hd.UpdateNew("R1", "Rule 1", "P1", #1/1/2020#, #12/31/2030#, scheme, "Service", "01", "A", "Sub", CInt(header))
        hd.Fill(ds.tblRuleHeader)
        Dim h = One(ds.tblRuleHeader, "id", header)
        Assert.AreEqual("Rule 1", h.tbRuleName)
        h.tbProvPlan = "P2"
        hd.Update(ds.tblRuleHeader)
        Assert.AreEqual("P2", TestDb.Scalar("SELECT tbProvPlan FROM tblRuleHeader WHERE id = @p0", header))
        dt.Fill(ds.tblRuleDetail)
        ' The detail is found by its header id, and tbItemMax is set to 600 in memory before
        ' dt.Update writes it.
        One(ds.tblRuleDetail, "FK_RuleHeaderID", header)("tbItemMax") = 600D
        dt.Update(ds.tblRuleDetail)
        Assert.AreEqual(600D, TestDb.Scalar("SELECT tbItemMax FROM tblRuleDetail WHERE FK_RuleHeaderID = @p0", header))
        ' Detail rows refer to the header through FK_RuleHeaderID, and they are removed before the
        ' header itself.
        dt.DeleteAllforRule(header)
        hd.Delete(CInt(header))
        Assert.AreEqual(0, TestDb.Scalar("SELECT COUNT(*) FROM tblRuleHeader WHERE FK_SchemeId = @p0", scheme))
    End Sub
    <Test>
    Public Sub ClinRules()
        Dim t As String = Code(), type As String = TestDb.Unique("c"), msg As String = TestDb.Unique("m"), name As String = TestDb.Unique("Gen")
        ' Both value-list rows are queued for removal in one statement, with the two tags as @p0
        ' and @p1.
        Remove("DELETE FROM tblValueList WHERE tDes1 IN (@p0, @p1)", type, msg)
        TestDb.Exec("INSERT INTO tblValueList (tDescriptor, tDes1, tValue) VALUES ('ClinRules', @p0, 'Test panel'), ('CRNormalMsg', @p1, 'Test message')", type, msg)
        ' The tariff is active from 2000 to 2099, and lstTariffValidation is expected to return
        ' exactly one row for its code.
        Dim tariff = NewId("INSERT INTO tblTariff (tTariffCode, tTariffDesc, dActiveDate, dInActiveDate) VALUES (@p0, 'Filling', '2000-01-01', '2099-12-31')", t)
        Dim scheme = NewId("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName) VALUES (@p0, @p0)", name)
        ' A claim header tied to the scheme is what lets the scheme appear in
        ' lstDistinctGenClaimScheme.
        TestDb.Exec("INSERT INTO tblClaimHeader (tBatchNo, FK_SchemeID) VALUES (@p0, @p1)", name, scheme)
        Dim ds As New dsClinRules With {.EnforceConstraints = False}
        Call New dsClinRulesTableAdapters.lstDistinctTariffNoSchemeTableAdapter().Fill(ds.lstDistinctTariffNoScheme)
        Assert.AreEqual("Filling", One(ds.lstDistinctTariffNoScheme, "tTariffCode", t)("Des"))
        Call New dsClinRulesTableAdapters.lstTariffValidationTableAdapter().FillByTariff(ds.lstTariffValidation, t)
        Assert.AreEqual(1, ds.lstTariffValidation.Count)
        Call New dsClinRulesTableAdapters.lstDistinctGenClaimSchemeTableAdapter().Fill(ds.lstDistinctGenClaimScheme)
        Assert.AreEqual(name, One(ds.lstDistinctGenClaimScheme, "FK_SchemeID", scheme)("tSchemeName"))
        Dim vl As New dsClinRulesTableAdapters.tblValueListTableAdapter
        vl.FillClinRules(ds.tblValueList)
        Assert.AreEqual("Test panel", One(ds.tblValueList, "tDes1", type)("tValue"))
        vl.FillByErrorMsg(ds.tblValueList, msg, "CRNormalMsg")
        ' FillByErrorMsg narrows the list to the new message. That row's id becomes FK_MesCodeID
        ' on both rules, as asserted below.
        Dim msgId As Long = ds.tblValueList(0).id
        Dim cr As New dsClinRulesTableAdapters.tblClinRuleTableAdapter
        ' Two rules for one tariff, of types Age and QtyRes. FillByTariff expects both, and
        ' FillByTariffCRType expects only the Age rule.
        cr.Insert(tariff, t, "Age", "No Description", "5", "12", "M", "", "", "", "", "", "Add", msgId, msg, "", 0)
        cr.Insert(tariff, t, "QtyRes", "", "2", "365", "", "", "", "", "", "", "Add", msgId, msg, "", 0)
        cr.FillByTariff(ds.tblClinRule, t)
        Assert.AreEqual(2, ds.tblClinRule.Count)
        cr.FillByTariffCRType(ds.tblClinRule, t, "Age")
        Dim r = ds.tblClinRule.Single
        Assert.AreEqual("12", r.tParm2)
        Assert.AreEqual(msgId, r.FK_MesCodeID)
        r.tParm2 = "13"
        cr.Update(ds.tblClinRule)
        Assert.AreEqual("13", TestDb.Scalar("SELECT tParm2 FROM tblClinRule WHERE ID = @p0", r.ID))
        ' The eight characters are read as a hexadecimal number to make a Long key. This requires
        ' each of them to be a hex digit.
        Dim key As Long = Convert.ToInt64(Code(), 16)
        Dim ai As New dsClinRulesTableAdapters.tblClinRuleAddInfoTableAdapter
        ' Trace: 8101 is inserted with status "T", and UpdateStatus turns it to "A". Then 8102 is
        ' inserted as "T", and DeleteTempPerCode removes the remaining "T" row. So only 8101 is
        ' expected, with status "A".
        ai.Insert(key, 8101, Nothing, "T", "Lab Codes")
        ai.UpdateStatus(key, "Lab Codes")
        ai.Insert(key, 8102, Nothing, "T", "Lab Codes")
        ai.DeleteTempPerCode(key, "Lab Codes")
        ai.Fill(ds.tblClinRuleAddInfo)
        Dim a = One(ds.tblClinRuleAddInfo, "fk_ClinRuleID", key)
        Assert.AreEqual("A", a("tStatus"))
        Assert.AreEqual(8101L, a("fk_TariffID"))
        a("nQty") = 3L
        ai.Update(ds.tblClinRuleAddInfo)
        Assert.AreEqual(3L, TestDb.Scalar("SELECT nQty FROM tblClinRuleAddInfo WHERE fk_ClinRuleID = @p0", key))
    End Sub
    <Test>
    Public Sub Member()
        ' The practice number is seven characters. The member number and tariff code are eight
        ' characters, from separate Code calls.
        Dim no As String = Code(), prac As String = Code(7), t As String = Code(), list As String = TestDb.Unique("ml")
        ' Each NewId feeds the next insert: scheme, then member, then dependant, then the
        ' orthodontic, claim and authorisation rows that refer to them.
        Dim scheme = NewId("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption, tOtionName, tStatus) VALUES (@p0, 'Members', 'O1', 'Opt', 'Active')", no)
        Dim member = NewId("INSERT INTO tblMemScheme (FK_SchemeID, tMemNumber, tMM_Surname, tStatus) VALUES (@p0, @p1, 'Smith', 'A')", scheme, no)
        Dim dep = NewId("INSERT INTO tblMemDetails (FK_MemberID, nDepId, tNames, tSurname, dDOB) VALUES (@p0, 1, 'Ann', 'Smith', '2000-05-01')", member)
        Dim hcp = NewId("INSERT INTO tblMHCP (nPracNo, tSurname, tTitle, tInitials) VALUES (@p0, 'Naidoo', 'Dr', 'K')", prac)
        Dim ortho = NewId("INSERT INTO tblMemOrthodontics (FK_MemberID, FK_DependantID, FK_MHCPID, mAmount, tStatus) VALUES (@p0, @p1, @p2, 1000, 'Active')", member, dep, hcp)
        Dim header = NewId("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, FK_SchemeID) VALUES ('B', 'C', @p0, @p1, @p2)", no, prac, scheme)
        TestDb.Exec("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, tLineAmt) VALUES (@p0, 1, 1, 'Ann', '2024-01-02', @p1, 100)", header, t)
        Dim pa = NewId("INSERT INTO tblPAHeader (tMemberNo, tPracticeNo, tTreatingPracNo, tStatus, FK_SchemeID) VALUES (@p0, @p1, @p1, 'O', @p2)", no, prac, scheme)
        TestDb.Exec("INSERT INTO tblPADetail (PA_Number, FK_MemberDetailID, nLineNo, tDepNo, tTariffCode, tLineAmt, nLineAmt_Benefit) VALUES (@p0, @p1, 1, '1', @p2, 200, 150)", pa, dep, t)
        TestDb.Exec("INSERT INTO tblValueList (tDescriptor, tDes1, tValue) VALUES (@p0, 'x', 'member list')", list)
        Dim ds As New dsMember With {.EnforceConstraints = False}
        Dim ms As New dsMemberTableAdapters.tblMemSchemeTableAdapter
        ms.FillWithScheme(ds.tblMemScheme, scheme)
        Assert.AreEqual(no, ds.tblMemScheme.Single()("tMemNumber"))
        ' Run only to exercise FillByMember. The following FillByMemberNo replaces its rows before
        ' the assertion.
        ms.FillByMember(ds.tblMemScheme, member)
        ms.FillByMemberNo(ds.tblMemScheme, no)
        Assert.AreEqual(member, ds.tblMemScheme.Single()("id"))
        Assert.AreEqual("Smith", ms.GetDataBy1(member).Single()("tMM_Surname"))
        Assert.AreEqual(1, ms.GetDataBy2(no).Count)
        Dim md As New dsMemberTableAdapters.tblMemDetailsTableAdapter
        md.FillByMember(ds.tblMemDetails, member)
        Dim d = ds.tblMemDetails.Single
        Assert.AreEqual("Ann", d.tNames)
        Assert.AreEqual(#5/1/2000#, d.dDOB)
        ' tblMemSchemeRow follows the typed relation to the parent member row. This works because
        ' FillByMemberNo left that row in the same DataSet.
        Assert.AreEqual(no, d.tblMemSchemeRow("tMemNumber"))
        Dim mo As New dsMemberTableAdapters.tblMemOrthodonticsTableAdapter
        mo.FillByMember(ds.tblMemOrthodontics, member)
        Dim o = ds.tblMemOrthodontics.Single
        Assert.AreEqual(1000D, o.mAmount)
        Assert.AreEqual("Ann", o("Dependant"))
        ' Rows.Find looks up by the returned table's primary key, here the orthodontic row's id.
        Assert.IsNotNull(mo.GetDataBy1(member).Rows.Find(ortho))
        Dim st As New dsMemberTableAdapters.tblSchemeTableTableAdapter
        st.FillByScheme(ds.tblSchemeTable)
        Assert.AreEqual("Members - Opt", One(ds.tblSchemeTable, "id", scheme)("tPickList"))
        st.FillBySpecificScheme(ds.tblSchemeTable, scheme)
        Assert.AreEqual(1, ds.tblSchemeTable.Count)
        Assert.AreEqual("Members", st.GetDataBy1(scheme).Single()("tSchemeName"))
        Call New dsMemberTableAdapters.tblValueListTableAdapter().Fill(ds.tblValueList)
        Assert.AreEqual("member list", One(ds.tblValueList, "tDescriptor", list)("tValue"))
        Call New dsMemberTableAdapters.lstAuthorityDetailsTableAdapter().FillByMemberID(ds.lstAuthorityDetails, member)
        Dim a = ds.lstAuthorityDetails.Single
        Assert.AreEqual(pa, a.PA_Number)
        ' ClaimedAmt is expected to be 200, the line amount on the authorisation detail row.
        Assert.AreEqual(200D, a("ClaimedAmt"))
        ' The claim history is looked up by member number and dependant number 1, the values on
        ' the claim detail line.
        Call New dsMemberTableAdapters.lstClaimPatientHistoryTableAdapter().FillByPatient(ds.lstClaimPatientHistory, no, 1)
        Assert.AreEqual(t, ds.lstClaimPatientHistory.Single()("tTariffCode"))
        d.tSurname = "Jones"
        o.mDeposit = 250D
        ' Each adapter writes back only its own table's changed row: surname on the dependant,
        ' deposit on the orthodontic record.
        md.Update(ds.tblMemDetails)
        mo.Update(ds.tblMemOrthodontics)
        Assert.AreEqual("Jones", TestDb.Scalar("SELECT tSurname FROM tblMemDetails WHERE id = @p0", dep))
        Assert.AreEqual(250D, TestDb.Scalar("SELECT mDeposit FROM tblMemOrthodontics WHERE id = @p0", ortho))
        md.DeleteMember(dep)
        Assert.AreEqual(0, TestDb.Scalar("SELECT COUNT(*) FROM tblMemDetails WHERE id = @p0", dep))
    End Sub
    <Test>
    Public Sub Claims()
        ' #3/2/2024# is a VB date literal in month/day order, so the service date is 2 March 2024.
        Dim batch As String = TestDb.Unique("B"), no As String = Code(), prac As String = Code(7), t As String = Code(), day As Date = #3/2/2024#
        Dim scheme = NewId("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOtionName) VALUES (@p0, 'Claims', 'Opt')", batch)
        TestDb.Exec("INSERT INTO tblMHCP (nPracNo, tSurname, tTitle, tInitials) VALUES (@p0, 'Moosa', 'Dr', 'R')", prac)
        TestDb.Exec("INSERT INTO tblTariff (tTariffCode, tTariffDesc) VALUES (@p0, 'Extraction')", t)
        Dim ds As New dsClaims With {.EnforceConstraints = False}
        Dim bs As New dsClaimsTableAdapters.tblBatchSummaryTableAdapter, bd As New dsClaimsTableAdapters.tblBatchDetailsTableAdapter
        bs.Insert("1", "9", day, day, 5, Nothing, "Man", "Open", "t", Now, "C", 2024, batch)
        ' The batch id is read back by its unique number, because the detail row below needs it as
        ' its foreign key.
        Dim bid As Long = CLng(TestDb.Scalar("SELECT id FROM tblBatchSummary WHERE tBatchNo = @p0", batch))
        bd.Insert(bid, batch, no, Nothing, Nothing, "C1")
        Assert.AreEqual("Open", One(bs.GetDataBy6, "tBatchNo", batch).tStatus)
        Assert.AreEqual(bid, bs.GetDataBy4(batch).Single.id)
        Assert.AreEqual(1, bd.GetDataBy(batch, "C1").Count)
        Dim ch As New dsClaimsTableAdapters.tblClaimHeaderTableAdapter
        ' The 100 passed here is expected to come back as nTotAmt, and scheme as FK_SchemeID.
        ch.Insert(batch, no, prac, Nothing, day, day, "ref", 100D, 0D, "N", "t", Now, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, scheme, "C1")
        Dim header As Long = CLng(TestDb.Scalar("SELECT id FROM tblClaimHeader WHERE tBatchNo = @p0", batch))
        Dim line = NewId("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, nUnits, tLineAmt, nLineAmt_Member, tError_Clinical, tToothNo) VALUES (@p0, 1, 1, 'Ann', @p1, @p2, 1, 100, 10, 'E1', '11')", header, day, t)
        ch.FillByID(ds.tblClaimHeader, header)
        Dim h = ds.tblClaimHeader.Single
        Assert.AreEqual(no, h.tMemberNo)
        Assert.AreEqual(100D, h.nTotAmt)
        Assert.AreEqual(scheme, h.FK_SchemeID)
        h.tRefNo = "ref2"
        ch.Update(ds.tblClaimHeader)
        ' The typed Update runs first, then UpdateHeaderTotals sets tInBalance. One CONCAT query
        ' checks both results as "ref2|Y".
        ch.UpdateHeaderTotals(100D, 100D, "Y", header)
        Assert.AreEqual("ref2|Y", TestDb.Scalar("SELECT CONCAT(tRefNo, '|', tInBalance) FROM tblClaimHeader WHERE id = @p0", header))
        ' UpdateClaimDtlErrors is expected to clear the clinical error "E1" on the batch's line to
        ' NULL, which comes back as DBNull.
        Call New dsClaimsTableAdapters.tblClaimDetailTableAdapter().UpdateClaimDtlErrors(batch)
        Assert.IsInstanceOf(Of DBNull)(TestDb.Scalar("SELECT tError_Clinical FROM tblClaimDetail WHERE id = @p0", line))
        Dim ce As New dsClaimsTableAdapters.tblClaimErrTableAdapter
        ce.Insert(header, line, 400, "E400", 0, "first", "400", Now, "u", "h")
        ' The first error row is deleted by line and code before the second is inserted, so One
        ' finds only "second".
        ce.DeleteByID_Err(line, "E400")
        ce.Insert(header, line, 400, "E400", 0, "second", "400", Now, "u", "h")
        ce.Fill(ds.tblClaimErr)
        Assert.AreEqual("second", One(ds.tblClaimErr, "FK_CLaimDetailID", line)("tErrInfo"))
        ' The third amount, 90, is the value expected in nBenefitAmt.
        Call New dsClaimsTableAdapters.tblClaimAddTableAdapter().Insert(line, 100D, 10D, 90D, Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.AreEqual(90D, TestDb.Scalar("SELECT nBenefitAmt FROM tblClaimAdd WHERE FK_ClaimDetailID = @p0", line))
        Dim lc As New dsClaimsTableAdapters.lstClaimHeaderDtlsTableAdapter
        lc.Fill(ds.lstClaimHeaderDtls)
        Assert.AreEqual("Claims", One(ds.lstClaimHeaderDtls, "id", header)("tSchemeName"))
        ' FillByTop50 returns at most 50 headers, and the new header must still be among them.
        lc.FillByTop50(ds.lstClaimHeaderDtls)
        Assert.LessOrEqual(ds.lstClaimHeaderDtls.Count, 50)
        Assert.AreEqual("Opt", One(ds.lstClaimHeaderDtls, "id", header)("tOtionName"))
        Call New dsClaimsTableAdapters.lstLookupHCPTableAdapter().Fill(ds.lstLookupHCP)
        Assert.AreEqual("Moosa", One(ds.lstLookupHCP, "nPracNo", prac).tSurname)
        Call New dsClaimsTableAdapters.lstDistinctTariffTableAdapter().Fill(ds.lstDistinctTariff)
        Assert.AreEqual("Extraction", One(ds.lstDistinctTariff, "tTariffCode", t).Des)
        Call New dsClaimsTableAdapters.My_ClaimHeaderDtlsTableAdapter().Fill(ds.My_ClaimHeaderDtls, no)
        Dim m = ds.My_ClaimHeaderDtls.Single
        Assert.AreEqual(t, m.tTariffCode)
        Assert.AreEqual(10D, m.nLineAmt_Member)
        Call New dsClaimsTableAdapters.Warehouse_MemberDetailsTableAdapter().Fill(ds.Warehouse_MemberDetails, no)
        Assert.AreEqual("C1", ds.Warehouse_MemberDetails.Single.tClaimNo)
        Dim hc As New dsClaimsTableAdapters.tblMHCPTableAdapter
        hc.Fill(ds.tblMHCP)
        One(ds.tblMHCP, "nPracNo", prac).tPracticeName = "Moosa Dental"
        hc.Update(ds.tblMHCP)
        Assert.AreEqual("Moosa Dental", TestDb.Scalar("SELECT tPracticeName FROM tblMHCP WHERE nPracNo = @p0", prac))
        ' UpdateBatchStatus finds the batch by its number and sets the status to "Closed". The
        ' check then reads it by id.
        bs.UpdateBatchStatus(Now, "Closed", "t", Now, batch)
        Assert.AreEqual("Closed", TestDb.Scalar("SELECT tStatus FROM tblBatchSummary WHERE id = @p0", bid))
    End Sub
End Class
