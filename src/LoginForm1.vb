Imports System.Data.SqlClient
Imports System.Security.Principal

''' <summary>
''' Checks the user name and password against Users and leaves the principal that
''' RENVATRO_Main reads: authenticated with the name and the role (Users.Status), or not.
''' </summary>
Public Class LoginForm1

    ''' <summary>
    ''' The identity of a logged-on user; RENVATRO_Main reads its role late-bound.
    ''' </summary>
    Public Class LoginIdentity
        Inherits GenericIdentity
        Public ReadOnly Property Role As Long
        Public Sub New(ByVal name As String, ByVal role As Long)
            MyBase.New(name, "RenvaTro")
            Me.Role = role
        End Sub
    End Class

    Private Sub LoginForm1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        My.User.CurrentPrincipal = New GenericPrincipal(New GenericIdentity(""), New String() {})
    End Sub

    ''' <summary>
    ''' True when the name and password match a Users row. A user whose NewPwd is set must choose
    ''' a new password before getting in.
    ''' </summary>
    Public Function LogOn(ByVal userName As String, ByVal password As String) As Boolean
        My.User.CurrentPrincipal = New GenericPrincipal(New GenericIdentity(""), New String() {})
        If String.IsNullOrEmpty(userName) Then Return False
        Dim t As New DataTable
        Using con As New SqlConnection(My.MySettings.Default.conRENVATRO)
            Dim da As New SqlDataAdapter("SELECT Name, Status, NewPwd FROM Users WHERE Name = @Name AND Pwd = @Pwd", con)
            da.SelectCommand.Parameters.AddWithValue("@Name", userName)
            da.SelectCommand.Parameters.AddWithValue("@Pwd", iToothSharedCode.Security.HashSHA1(password))
            da.Fill(t)
            If t.Rows.Count = 0 Then Return False
            If Not IsDBNull(t.Rows(0)("NewPwd")) AndAlso CBool(t.Rows(0)("NewPwd")) Then
                Dim newPwd As String = InputBox("You must choose a new password.", "New password")
                If newPwd.Length = 0 Then Return False
                Dim cmd As New SqlCommand("UPDATE Users SET Pwd = @Pwd, NewPwd = 0 WHERE Name = @Name", con)
                cmd.Parameters.AddWithValue("@Pwd", iToothSharedCode.Security.HashSHA1(newPwd))
                cmd.Parameters.AddWithValue("@Name", userName)
                con.Open()
                cmd.ExecuteNonQuery()
            End If
        End Using
        Dim role As Long = If(IsDBNull(t.Rows(0)("Status")), 0, CLng(t.Rows(0)("Status")))
        My.User.CurrentPrincipal = New GenericPrincipal(New LoginIdentity(CStr(t.Rows(0)("Name")), role), New String() {})
        iToothSharedCode.Security.LogUserAction(My.MySettings.Default.conRENVATRO, "iTooth", My.User.Name, "LogOn")
        Return True
    End Function

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If LogOn(UsernameTextBox.Text, PasswordTextBox.Text) Then
            Me.DialogResult = DialogResult.OK
        Else
            MsgBox("The user name or password is not correct.", MsgBoxStyle.Exclamation, "Log on")
            PasswordTextBox.Clear()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        My.User.CurrentPrincipal = New GenericPrincipal(New GenericIdentity(""), New String() {})
        Me.Close()
    End Sub

End Class
