Imports System.Threading

''' <summary>Security (Administration > Security): users and passwords, roles, menu grants by role and by user.</summary>
<TestFixture>
Public Class SecurityTests
    ''' <summary>
    ''' Shared main window, logged in as admin, whose menu opens each screen.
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

    Private Shared Sub LogIn(ByVal f As Form, ByVal name As String, ByVal pwd As String)
        ' Used as a Dialogs OnForm handler: other forms are left alone, the login form is filled
        ' and confirmed.
        Dim l = TryCast(f, LoginForm1)
        If l Is Nothing Then Return
        l.UsernameTextBox.Text = name : l.PasswordTextBox.Text = pwd : l.OK.PerformClick()
    End Sub

    ''' <summary>Opens a screen from its menu item, as a user does (these screens are not MDI children).</summary>
    Private Function Open(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        ' Last picks the newest form of the type if an earlier one is still open.
        item.PerformClick()
        Return Application.OpenForms.OfType(Of T).Last
    End Function

    ''' <summary>Administration > Security > create users: a new user with password "pw1" and the role named.</summary>
    Private Function CreateUser(ByVal role As String) As String
        Dim name As String = TestDb.Unique("su")
        ' The Dialogs scope collects the messages the create button shows; exactly one
        ' confirmation is expected, and the form hides itself afterwards.
        Using f = Open(Of frmUserNew)(main.CreateNewUsersToolStripMenuItem), d As New Dialogs(DialogResult.OK)
            f.TextBox1.Text = name : f.TextBox2.Text = "pw1"
            ' Chooses the role by exact display text, so the role names the tests pass must match
            ' the combo's items.
            f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact(role)
            f.ComboBox2.SelectedIndex = 1
            f.Button1.PerformClick()
            Assert.AreEqual({"User " & name & " was created"}, d.Messages.ToArray)
            Assert.IsFalse(f.Visible)
        End Using
        Return name
    End Function

    ''' <summary>Manage current users, with the user chosen.</summary>
    Private Function ManageUser(ByVal name As String) As frmUserNew
        Dim f = Open(Of frmUserNew)(main.ts_ManUser)
        ' Users are chosen by name through SelectedValue; the caller owns and disposes the
        ' returned form.
        f.cmb_Users.SelectedValue = name
        Return f
    End Function

    Private Shared Function Principals(ByVal name As String) As Integer
        ' Counts database principals named after this machine and the user, which creation adds
        ' and deletion removes.
        Return CInt(TestDb.Scalar("SELECT COUNT(*) FROM sys.database_principals WHERE name = @p0", My.Computer.Name & "\" & name))
    End Function

    ''' <summary>
    ''' Role User is stored as Status 50, the password only as its SHA-1 hash, and NewPwd is set so
    ''' the first logon must change it.
    ''' </summary>
    <Test>
    Public Sub CreatedUserHasHashedPasswordRoleAndDatabaseUser()
        Dim name As String = CreateUser("User")
        Dim r = TestDb.Table("SELECT Pwd, Status, dbServer, NewPwd FROM Users WHERE Name = @p0", name).Rows(0)
        Assert.AreEqual(iToothSharedCode.Security.HashSHA1("pw1"), r("Pwd"))
        Assert.AreEqual(50L, r("Status"))
        Assert.AreEqual("clinicserver.example", r("dbServer"))
        Assert.IsTrue(CBool(r("NewPwd")))
        Assert.AreEqual(1, Principals(name))
    End Sub

    <Test>
    Public Sub CreatedUserLogsOnWithItsRole()
        Dim name As String = CreateUser("Super User")
        ' NewPwd is still set, so LogOn asks for a new password, supplied by the Dialogs input
        ' pw2; afterwards the stored hash is that of pw2.
        Using f As New LoginForm1, d As New Dialogs(DialogResult.OK, "pw2")
            Assert.IsTrue(f.LogOn(name, "pw1"))
            ' The role is read late-bound by name because IIdentity does not declare it; Super
            ' User gives 75.
            Assert.AreEqual(75L, CLng(CallByName(Thread.CurrentPrincipal.Identity, "role", CallType.Get)))
        End Using
        Assert.AreEqual(iToothSharedCode.Security.HashSHA1("pw2"), TestDb.Scalar("SELECT Pwd FROM Users WHERE Name = @p0", name))
    End Sub

    <Test>
    Public Sub UserRoleAndServerAreEdited()
        Dim name As String = CreateUser("User")
        Using f = ManageUser(name), d As New Dialogs(DialogResult.OK)
            ' The form opens with the user's current role; Viewer is stored as Status 25, and the
            ' server box text is saved as dbServer.
            Assert.AreEqual("User", f.ComboBox1.Text)
            f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact("Viewer")
            f.ComboBox2.Text = "workstation.example"
            f.Button1.PerformClick()
            Assert.AreEqual({"Record updated"}, d.Messages.ToArray)
        End Using
        Dim r = TestDb.Table("SELECT Status, dbServer FROM Users WHERE Name = @p0", name).Rows(0)
        Assert.AreEqual(25L, r("Status"))
        Assert.AreEqual("workstation.example", r("dbServer"))
    End Sub

    <Test>
    Public Sub PasswordIsReset()
        Dim name As String = CreateUser("User")
        ' NewPwd is cleared first so the check below shows the reset setting it again.
        TestDb.Exec("UPDATE Users SET NewPwd = 0 WHERE Name = @p0", name)
        Using f = ManageUser(name), d As New Dialogs(DialogResult.OK)
            f.Button3.PerformClick()
            ' The new password is the last word of the only message the reset shows; the stored
            ' hash must match it.
            Dim pwd As String = d.Messages.Single.Split(" "c).Last
            Dim r = TestDb.Table("SELECT Pwd, NewPwd FROM Users WHERE Name = @p0", name).Rows(0)
            Assert.AreEqual(iToothSharedCode.Security.HashSHA1(pwd), r("Pwd"))
            Assert.IsTrue(CBool(r("NewPwd")))
        End Using
    End Sub

    <Test>
    Public Sub UserIsDeleted()
        Dim name As String = CreateUser("Viewer")
        Using f = ManageUser(name), d As New Dialogs(DialogResult.OK)
            f.Button2.PerformClick()
            ' Deleting removes the user from the combo, from Users and from the database
            ' principals.
            Assert.AreEqual({"User deleted"}, d.Messages.ToArray)
            Assert.AreEqual(-1, f.cmb_Users.FindStringExact(name))
        End Using
        Assert.AreEqual(0, CInt(TestDb.Scalar("SELECT COUNT(*) FROM Users WHERE Name = @p0", name)))
        Assert.AreEqual(0, Principals(name))
    End Sub

    <Test>
    Public Sub RolesAreTypedInEditedAndSavedOnClose()
        Dim role As String = TestDb.Unique("r"), added1 As String = TestDb.Unique("r"), added2 As String = TestDb.Unique("r")
        TestDb.Exec("INSERT INTO Roles (RoleID, RoleName, RoleSeed) VALUES (90, @p0, 10)", role)
        Try
            Using f = Open(Of frmSecRoles)(main.ts_Roles)
                Dim g = f.DataGridView1
                ' Role 90's seed goes from 10 to 12, then two roles are typed on the new-row line.
                TypeIn(g, f.RolesBindingSource.Find("RoleName", role), "RoleSeed", "12")
                TypeNewRow(g, "RoleID", "91", "RoleName", added1, "RoleSeed", "13")
                TypeNewRow(g, "RoleID", "92", "RoleName", added2)
                TypeInto(CellOf(g, g.CurrentRow.Index, "RoleSeed"), "14", False) ' still being typed when the window closes
                f.Close()
            End Using
            ' Closing must save every change, including the seed still being typed, so the rows
            ' read 90 12, 91 13 and 92 14.
            Assert.AreEqual("90 12|91 13|92 14", String.Join("|", TestDb.Table("SELECT RoleID, RoleSeed FROM Roles WHERE RoleName IN (@p0, @p1, @p2) ORDER BY RoleID", role, added1, added2).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1))))
        Finally
            ' The fixed role ids are removed whatever the outcome.
            TestDb.Exec("DELETE FROM Roles WHERE RoleName IN (@p0, @p1, @p2)", role, added1, added2)
        End Try
    End Sub

    ''' <summary>A row typed on the new-row line of the role grants, saved on close: Invisible ticked with Space just before (if asked), Disabled left clear.</summary>
    Private Sub AddRoleGrant(ByVal role As Integer, ByVal item As String, ByVal marker As String, Optional ByVal invisible As Boolean = False)
        Using f = Open(Of frmSecControls2Roles)(main.ts_ManGenRoles)
            Dim g = f.DataGridView1
            TypeNewRow(g, "FKRole", CStr(role), "MainMenuItem", item, "Description", marker)
            ' Space on the Invisible cell ticks it; without this both flags stay clear.
            If invisible Then g.CurrentCell = CellOf(g, g.CurrentRow.Index, "Invisible") : Press(g, Keys.Space)
            f.Close()
        End Using
    End Sub

    <Test>
    Public Sub RoleGrantIsAddedAndSavedOnClose()
        Dim marker As String = TestDb.Unique("g")
        Try
            AddRoleGrant(26, "ts_Tariffs", marker, True)
            Dim t = TestDb.Table("SELECT FKRole, MainMenuItem, Invisible, Disabled FROM ControlsToRoles WHERE Description = @p0", marker)
            ' The grant row joined by spaces: role, menu item, Invisible ticked, Disabled clear.
            Assert.AreEqual("26 ts_Tariffs True False", String.Join(" ", t.Rows(0).ItemArray))
        Finally
            TestDb.Exec("DELETE FROM ControlsToRoles WHERE Description = @p0", marker)
        End Try
    End Sub

    ''' <summary>Picks the user, then the menu row (main item, sub item or "") as often as given, and saves.</summary>
    Private Function AddUserGrant(ByVal name As String, ByVal item As String, ByVal subItem As String, ByVal times As Integer) As String()
        Using f = Open(Of frmSecControls2Users)(main.ts_ManUsrRoles), d As New Dialogs(DialogResult.OK)
            f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact(name)
            Dim g = f.DataGridView1
            ' The row for the given main and sub item with an empty sub-sub item; First takes the
            ' earliest if several match.
            Dim row = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("dgvMain").Value) = item AndAlso r.Cells("dgvSub").Value.ToString = subItem AndAlso r.Cells("dgvSubSub").Value.ToString = "")
            g.CurrentCell = row.Cells("dgv_Desc")
            ' Selects the same row again on each pass; with times 2 the save reports that
            ' duplicates were deleted.
            For i As Integer = 1 To times
                g.ClearSelection()
                row.Selected = True
            Next
            f.ToolStripButton1.PerformClick()
            ' The messages the save showed, read before the Dialogs scope ends.
            Return d.Messages.ToArray
        End Using
    End Function

    Private Shared Function Grants(ByVal name As String) As String
        ' Each grant row becomes main,sub,subsub with empty parts left empty, joined by |, so a
        ' grant on the main item alone reads ts_HCP,,.
        Dim t = TestDb.Table("SELECT MainMenuItem, SubMenuItem, SubSubMenuItem FROM ControlsToUsers WHERE UserName = @p0 ORDER BY MainMenuItem, SubMenuItem", name)
        Return String.Join("|", t.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
    End Function

    <Test>
    Public Sub UserGrantIsAddedOnceAndDuplicatesRemoved()
        Dim name As String = CreateUser("User")
        Assert.AreEqual({"Duplicates deleted and required records were saved"}, AddUserGrant(name, "ts_HCP", "tsi_ListAllHCP", 2))
        ' Granting the sub item also stores a row for its main item, each only once despite the
        ' double selection.
        Assert.AreEqual("ts_HCP,,|ts_HCP,tsi_ListAllHCP,", Grants(name))
        AddUserGrant(name, "ts_HCP", "", 1)
        ' Granting the main item again adds no second row; the rows carry the logged-in admin as
        ' last updater.
        Assert.AreEqual("ts_HCP,,|ts_HCP,tsi_ListAllHCP,", Grants(name))
        Assert.AreEqual("admin", TestDb.Scalar("SELECT MAX(txtLUPUser) FROM ControlsToUsers WHERE UserName = @p0", name))
    End Sub

    <Test>
    Public Sub UserGrantsCancelAndExitClosesWithoutSaving()
        Dim name As String = CreateUser("User")
        Dim f = Open(Of frmSecControls2Users)(main.ts_ManUsrRoles)
        f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact(name)
        f.DataGridView1.Rows(0).Selected = True
        ' Cancel and Exit disposes the form itself, so no Using is needed, and nothing is stored
        ' for the user.
        f.ToolStripButton2.PerformClick()
        Assert.IsTrue(f.IsDisposed)
        Assert.AreEqual("", Grants(name))
    End Sub

    <Test>
    Public Sub CreatedUserGetsTheMenuItsGrantsAllow()
        Dim name As String = CreateUser("Viewer")
        Dim marker As String = TestDb.Unique("g")
        Try
            ' Role 26 grants cover Tariffs and HCP while the Viewer user has role 25; only HCP is
            ' also granted to the user, and only HCP is expected to stay available.
            AddRoleGrant(26, "ts_Tariffs", marker)
            AddRoleGrant(26, "ts_HCP", marker)
            AddUserGrant(name, "ts_HCP", "", 1)
            TestDb.Exec("UPDATE Users SET NewPwd = 0 WHERE Name = @p0", name) ' the new password is asked in CreatedUserLogsOnWithItsRole
            Using m As New RENVATRO_Main, d As New Dialogs(DialogResult.OK)
                ' Logs the new user on when the login form appears during Show.
                d.OnForm = Sub(f) LogIn(f, name, "pw1")
                m.Show()
                Assert.AreEqual("Role: 25", m.ToolStripStatusLabel4.Text)
                Assert.IsFalse(m.ts_Tariffs.Available)
                Assert.IsTrue(m.ts_HCP.Available)
                Assert.IsTrue(m.ts_HCP.Enabled)
            End Using
        Finally
            TestDb.Exec("DELETE FROM ControlsToRoles WHERE Description = @p0", marker)
        End Try
    End Sub
End Class
