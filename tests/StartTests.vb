Imports System.Reflection
Imports System.Threading

''' <summary>Program start: log in, the menu the role and the user's grants allow, log off.</summary>
<TestFixture>
Public Class StartTests
    ''' <summary>
    ''' Adds a user straight to the table with role as Status, the hash of pw, and NewPwd 0 so no
    ''' new password is asked.
    ''' </summary>
    Private Shared Function NewUser(ByVal role As Integer) As String
        Dim name As String = TestDb.Unique("u")
        TestDb.Exec("INSERT INTO Users (Name, Pwd, Status, NewPwd) VALUES (@p0, @p1, @p2, 0)", name, iToothSharedCode.Security.HashSHA1("pw"), role)
        Return name
    End Function

    ''' <summary>
    ''' A right pair returns True, makes the current principal an authenticated identity with the
    ''' user's name and role, and writes one LogOn row; a wrong password or empty name returns False
    ''' and leaves the principal unauthenticated.
    ''' </summary>
    <Test>
    Public Sub LogOnChecksNameAndPasswordAndLogs()
        Dim name As String = NewUser(50)
        Using f As New LoginForm1
            Assert.IsTrue(f.LogOn(name, "pw"))
            Dim id = Thread.CurrentPrincipal.Identity
            Assert.IsTrue(id.IsAuthenticated)
            Assert.AreEqual(name, id.Name)
            Assert.AreEqual(50L, CLng(CallByName(id, "role", CallType.Get)))
            Assert.AreEqual(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM SecLog WHERE LoggedUser = @p0 AND Action = 'LogOn'", name)))
            Assert.IsFalse(f.LogOn(name, "wrong"))
            Assert.IsFalse(Thread.CurrentPrincipal.Identity.IsAuthenticated)
            Assert.IsFalse(f.LogOn("", "pw"))
            Assert.IsFalse(Thread.CurrentPrincipal.Identity.IsAuthenticated)
        End Using
    End Sub

    ''' <summary>
    ''' Through the form, a wrong password shows one message and keeps it open, and the right one
    ''' then closes it with OK.
    ''' </summary>
    <Test>
    Public Sub WrongPasswordKeepsTheLoginOpen()
        Dim name As String = NewUser(50)
        Using f As New LoginForm1, d As New Dialogs(DialogResult.OK)
            f.Show()
            f.UsernameTextBox.Text = name
            f.PasswordTextBox.Text = "wrong"
            f.OK.PerformClick()
            Assert.AreEqual({"The user name or password is not correct."}, d.Messages.ToArray)
            Assert.IsTrue(f.Visible)
            f.PasswordTextBox.Text = "pw"
            f.OK.PerformClick()
            Assert.AreEqual(DialogResult.OK, f.DialogResult, "the modal login closes with OK")
        End Using
    End Sub

    <Test>
    Public Sub MustChooseNewPasswordFirst()
        Dim name As String = NewUser(50)
        ' NewPwd 1 makes the logon ask for a new password; the Dialogs input new1 answers, and its
        ' hash replaces the old one.
        TestDb.Exec("UPDATE Users SET NewPwd = 1 WHERE Name = @p0", name)
        Using f As New LoginForm1, d As New Dialogs(DialogResult.OK, "new1")
            Assert.IsTrue(f.LogOn(name, "pw"))
        End Using
        Assert.AreEqual(iToothSharedCode.Security.HashSHA1("new1"), TestDb.Scalar("SELECT Pwd FROM Users WHERE Name = @p0", name))
    End Sub

    <Test>
    Public Sub MainWindowAppliesRoleAndUserGrantsAndLogsOff()
        Dim name As String = NewUser(50)
        Dim marker As String = TestDb.Unique("t")
        Using main As New RENVATRO_Main, d As New Dialogs(DialogResult.OK)
            ' The menu's own rows first, so that the test's rows come after them.
            GetType(RENVATRO_Main).GetMethod("CHeck4NewItems", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, Nothing)
            ' Role 51 rows for Tariffs and HCP hide both from the role-50 user, and the user's own
            ' row for ts_HCP with empty sub items shows HCP again.
            TestDb.Exec("INSERT INTO ControlsToRoles (FKRole, MainMenuItem, Description, Invisible, Disabled) VALUES (51, 'ts_Tariffs', @p0, 0, 0)", marker)
            TestDb.Exec("INSERT INTO ControlsToRoles (FKRole, MainMenuItem, Description, Invisible, Disabled) VALUES (51, 'ts_HCP', @p0, 0, 0)", marker)
            TestDb.Exec("INSERT INTO ControlsToUsers (UserName, MainMenuItem, SubMenuItem, SubSubMenuItem, Description) VALUES (@p0, 'ts_HCP', '', '', @p1)", name, marker)
            Try
                ' Logs the user on when the login form appears during Show.
                d.OnForm = Sub(f As Form)
                               Dim login = TryCast(f, LoginForm1)
                               If login Is Nothing Then Return
                               login.UsernameTextBox.Text = name
                               login.PasswordTextBox.Text = "pw"
                               login.OK.PerformClick()
                           End Sub
                main.Show()
                Assert.AreEqual("Role: 50", main.ToolStripStatusLabel4.Text)
                Assert.IsTrue(main.MenuStrip1.Visible)
                Assert.IsFalse(main.ts_Tariffs.Available, "the role row hides the item")
                Assert.IsFalse(main.ts_Tariffs.Enabled)
                Assert.IsTrue(main.ts_HCP.Available, "the user's grant shows it again")
                Assert.IsTrue(main.ts_HCP.Enabled)
                ' Closing the main window logs the user off, written as one LogOff row.
                main.Close()
                Assert.AreEqual(1, CInt(TestDb.Scalar("SELECT COUNT(*) FROM SecLog WHERE LoggedUser = @p0 AND Action = 'LogOff'", name)))
            Finally
                ' The marker rows are removed whatever the outcome.
                TestDb.Exec("DELETE FROM ControlsToRoles WHERE Description = @p0", marker)
                TestDb.Exec("DELETE FROM ControlsToUsers WHERE Description = @p0", marker)
            End Try
        End Using
    End Sub
End Class
