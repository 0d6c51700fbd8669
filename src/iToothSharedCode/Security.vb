Imports System.Data.SqlClient

Namespace iToothSharedCode
    Public Class Security
        ''' <summary>
        ''' SHA-1 of the UTF-8 bytes as 40 lowercase hex digits; this is what Users.Pwd holds.
        ''' </summary>
        Public Shared Function HashSHA1(ByVal value As String) As String
            Using sha As New System.Security.Cryptography.SHA1Managed()
                ' BitConverter gives uppercase pairs joined by dashes, such as "AB-CD". Stripping
                ' the dashes and lowering the case leaves 40 hex digits for the 20-byte hash. A
                ' Nothing value throws in GetBytes.
                Return BitConverter.ToString(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(value))).Replace("-", "").ToLowerInvariant()
            End Using
        End Function

        ''' <summary>
        ''' Writes a SecLog row: system, logged-in user, Windows user, machine, now, action.
        ''' </summary>
        Public Shared Sub LogUserAction(ByVal conString As String, ByVal xSystem As String, ByVal xUser As String, ByVal xAction As String)
            ' Each call uses its own connection, which Using disposes even when the insert throws.
            ' The exception still reaches the caller.
            Using con As New SqlConnection(conString)
                Dim cmd As New SqlCommand("INSERT INTO SecLog ([System], LoggedUser, NetworkUser, UserMachine, logDate, [Action]) " &
                                          "VALUES (@System, @LoggedUser, @NetworkUser, @UserMachine, @logDate, @Action)", con)
                cmd.Parameters.AddWithValue("@System", xSystem)
                cmd.Parameters.AddWithValue("@LoggedUser", xUser)
                cmd.Parameters.AddWithValue("@NetworkUser", Environment.UserDomainName & "\" & Environment.UserName)
                cmd.Parameters.AddWithValue("@UserMachine", Environment.MachineName)
                ' logDate is the client's local time.
                cmd.Parameters.AddWithValue("@logDate", Now)
                cmd.Parameters.AddWithValue("@Action", xAction)
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class
End Namespace
