Imports System.Data.SqlClient
''' <summary>
''' Form works in two modes chosen by its Tag. An empty Tag creates a user. A Tag of "edit" shows
''' the user picker and the delete and reset buttons, and makes Button1 update the chosen user.
''' </summary>
Public Class frmUserNew

    ''' <summary>
    ''' Holds the "Roles" and "Users" tables filled by LoadRoles and LoadUsers; the combo boxes bind
    ''' to these tables, so the loaders refill them in place rather than replacing them.
    ''' </summary>
    Private ds As New DataSet
    Private Const minCH As Integer = 5 'minimum length of random string
    Private Const maxCH As Integer = 10 'maximum length of random string
    Private Const randCH As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789" 'characters for the random string
    ''' <summary>
    ''' One generator lives as long as the form and serves every draw made by SecureNext.
    ''' </summary>
    Private prng As New System.Security.Cryptography.RNGCryptoServiceProvider() 'random number generator
    ''' <summary>
    ''' With an empty Tag, inserts a Users row and then a database user, both on one connection
    ''' inside one transaction; with Tag "edit", updates role and server for the selected user; any
    ''' other Tag does nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.Tag = "" Then
            Dim newUser As System.Data.SqlClient.SqlConnection = Nothing
            Try
                ' Only a blank password is rejected here; a blank user name still reaches the
                ' insert.
                If Len(TextBox2.Text) = 0 Then
                    MsgBox("The password can not be blank")
                    Exit Sub
                End If
                Dim newGuid As System.Guid = System.Guid.NewGuid()
                newUser = New System.Data.SqlClient.SqlConnection(My.Settings.conRENVATRO)
                Dim UserBuilder As String
                ' The INSERT has no column list, so the six values are taken in the table's own
                ' column order, not in the order the parameters are added.
                UserBuilder = "INSERT INTO [Users] VALUES (@username, @password, @userguid, @Status, @dbServer, @NewPwd)"
                Dim UserCommand As New SqlClient.SqlCommand(UserBuilder, newUser)
                newUser.Open()

                UserCommand.Parameters.AddWithValue("@username", TextBox1.Text)
                UserCommand.Parameters.AddWithValue("@password", iToothSharedCode.Security.HashSHA1(TextBox2.Text))
                UserCommand.Parameters.AddWithValue("@userguid", newGuid)
                UserCommand.Parameters.AddWithValue("@NewPwd", True)
                ' Stays 0 if the role name matches no Roles row, so the insert stores status 0
                ' instead of failing; if several rows match, the last one read wins.
                Dim xStatus As Integer

                ' The role lookup runs on its own connection and finishes before the transaction
                ' on the main connection begins.
                Using conSTATUS As New SqlConnection(My.Settings.conRENVATRO)
                    Dim cmdStatus As New SqlCommand("Select RoleSeed from Roles where RoleName = @RoleName", conSTATUS)
                    cmdStatus.Parameters.AddWithValue("@RoleName", ComboBox1.Text)
                    conSTATUS.Open()
                    Dim readStatus As SqlDataReader = cmdStatus.ExecuteReader()

                    If readStatus.HasRows Then
                        While readStatus.Read()
                            xStatus = readStatus(0)
                        End While
                    Else
                        Console.WriteLine("No rows found.")
                    End If
                    readStatus.Close()

                End Using

                '            'Now create the new user 
                UserCommand.Parameters.AddWithValue("@Status", xStatus)
                ' SelectedItem.ToString throws when no server is selected, and the Catch below
                ' reports that error.
                UserCommand.Parameters.AddWithValue("@dbServer", ComboBox2.SelectedItem.ToString)

                ' Both the Users insert and the CREATE USER statement run through this one
                ' command, so they share this transaction and are committed together.
                UserCommand.Transaction = newUser.BeginTransaction()
                UserCommand.ExecuteNonQuery()

                'Now create the sql user attached to this new login
                UserBuilder = "CREATE USER [" &
                                My.Computer.Name.Replace("]", "]]") & "\" &
                                TextBox1.Text.Replace("]", "]]") &
                                "] WITH DEFAULT_SCHEMA=[dbo]"
                ' Parameters are cleared because the CREATE USER text takes none. The name is
                ' spliced in with each "]" doubled so it stays inside the bracketed identifier: a
                ' user a]b on machine PC becomes [PC\a]]b].
                UserCommand.Parameters.Clear()
                UserCommand.CommandText = UserBuilder
                UserCommand.ExecuteNonQuery()
                UserCommand.Transaction.Commit()
                newUser.Close()
                MsgBox("User " & TextBox1.Text & " was created")
                Me.Close()
            Catch ex As Exception
                ' Failure closes the form just as success does; the Finally then disposes the
                ' connection, which discards the uncommitted transaction.
                MsgBox("Could not create user " & TextBox1.Text & " because of the following error - " & ex.Message)
                Me.Close()
            Finally
                If newUser IsNot Nothing Then newUser.Dispose()
            End Try
        ElseIf Me.Tag = "edit" Then
            Dim RUSConnection As New SqlConnection(My.Settings.conRENVATRO)
            Dim RUS As String
            RUS = "Update Users SET [Status] = @Status,[dbServer] = @dbServer Where name = @name"
            Dim RUSCommand As New SqlCommand(RUS, RUSConnection)
            RUSConnection.Open()
            ' The chosen role name is turned back into its RoleSeed by FindRoleFromType; an
            ' unknown name yields 0.
            RUSCommand.Parameters.AddWithValue("@Status", FindRoleFromType(ComboBox1.Text.ToString))
            RUSCommand.Parameters.AddWithValue("@dbServer", ComboBox2.Text.ToString())
            ' The row is matched on the picker's value, which the Load handler binds to the name
            ' column.
            RUSCommand.Parameters.AddWithValue("@name", Convert.ToString(cmb_Users.SelectedValue))
            RUSCommand.ExecuteNonQuery()
            RUSConnection.Close()
            MsgBox("Record updated")
            ' Refills the Users table so the picker and the cached rows show the change.
            LoadUsers()
        End If
    End Sub

    ''' <summary>
    ''' Roles always load. In edit mode, the user list and the reset and delete buttons are added,
    ''' and the name and password fields are hidden because an edit changes only role and server.
    ''' </summary>
    Private Sub frmUserNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadRoles()
        ComboBox1.Visible = True
        ' Binding comes after LoadRoles because the "Roles" table exists in ds only once it has
        ' been filled.
        ComboBox1.DataSource = ds.Tables("Roles")
        ComboBox1.DisplayMember = "RoleName"
        ComboBox1.ValueMember = "RoleSeed"

        If Me.Tag = "edit" Then
            Label5.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            Button1.Text = "Update"
            LoadUsers()
            cmb_Users.Visible = True
            cmb_Users.DataSource = ds.Tables("Users")
            cmb_Users.DisplayMember = "name"
            cmb_Users.ValueMember = "name"

            Label1.Visible = False
            TextBox1.Visible = False
            Label2.Visible = False
            TextBox2.Visible = False

        End If
    End Sub

    Private Sub cmb_Users_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Users.SelectedValueChanged


        ' Filters the cached Users table rather than querying the database. Single quotes are
        ' doubled, so O'Neil becomes name='O''Neil'. No match leaves the other fields unchanged.
        Dim dv As New DataView(ds.Tables("Users"), "name='" & cmb_Users.Text.Replace("'", "''") & "'", "", DataViewRowState.CurrentRows)


        If dv.Count > 0 Then
            TextBox2.Text = dv(0).Item("Pwd").ToString
            ' Status holds the numeric seed, so it is turned into a role name before being shown
            ' in the role combo.
            ComboBox1.Text = FindRoleFromStatus(dv(0).Item("Status").ToString)
            ComboBox2.Text = dv(0).Item("dbServer").ToString
        End If

    End Sub

    Private Sub LoadUsers()
        Dim sqlSELECT As String
        sqlSELECT = "Select * from Users"
        Dim thisConnection As New System.Data.SqlClient.SqlConnection(My.Settings.conRENVATRO)
        Dim sqlDA As New System.Data.SqlClient.SqlDataAdapter(sqlSELECT, thisConnection)
        If ds.Tables.Contains("Users") Then
            ds.Tables("Users").Clear()
        End If
        ' Fill opens and closes the connection itself. The Clear above stops a second load from
        ' adding rows beside the old ones.
        sqlDA.Fill(ds, "Users")
    End Sub

    Private Sub LoadRoles()
        Dim sqlSELECT As String
        sqlSELECT = "Select * from Roles"
        Dim thisConnection As New System.Data.SqlClient.SqlConnection(My.Settings.conRENVATRO)
        Dim sqlDA As New System.Data.SqlClient.SqlDataAdapter(sqlSELECT, thisConnection)
        If ds.Tables.Contains("Roles") Then
            ds.Tables("Roles").Clear()
        End If
        ' Clearing first has the same purpose as in LoadUsers: the bound table keeps its identity
        ' but holds only fresh rows.
        sqlDA.Fill(ds, "Roles")
    End Sub

    ''' <summary>
    ''' Returns the RoleSeed for a role name, or 0 when none matches. It declares no return type, so
    ''' callers receive an Object.
    ''' </summary>
    Private Function FindRoleFromType(ByVal xType As String)
        Dim xStatus As Integer

        Using conSTATUS As New SqlConnection(My.Settings.conRENVATRO)
            Dim cmdStatus As New SqlCommand("Select RoleSeed from Roles where RoleName = @RoleName", conSTATUS)
            cmdStatus.Parameters.AddWithValue("@RoleName", If(xType, String.Empty))
            conSTATUS.Open()
            Dim readStatus As SqlDataReader = cmdStatus.ExecuteReader()

            If readStatus.HasRows Then
                While readStatus.Read()
                    xStatus = readStatus(0)
                End While
            Else
                Console.WriteLine("No rows found.")
            End If
            readStatus.Close()

        End Using
        Return xStatus
    End Function
    ''' <summary>
    ''' Converts seed text to a RoleName, the reverse of FindRoleFromType, and returns an empty
    ''' string when no row matches.
    ''' </summary>
    Private Function FindRoleFromStatus(ByVal xType As String)
        Dim xRole As String = String.Empty

        Using conSTATUS As New SqlConnection(My.Settings.conRENVATRO)
            Dim cmdStatus As New SqlCommand("Select RoleName from Roles where RoleSeed = @RoleSeed", conSTATUS)
            cmdStatus.Parameters.AddWithValue("@RoleSeed", If(xType, String.Empty))
            conSTATUS.Open()
            Dim readStatus As SqlDataReader = cmdStatus.ExecuteReader()

            If readStatus.HasRows Then
                While readStatus.Read()
                    xRole = readStatus(0)
                End While
            Else
                Console.WriteLine("No rows found.")
            End If
            readStatus.Close()

        End Using
        Return xRole
    End Function

    ''' <summary>
    ''' Deletes the Users row, then drops the database user named machine\name if it exists. The row
    ''' is matched on the picker text, the principal on the picker value.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sqlDELETE As String
        sqlDELETE = "Delete from Users where name = @name"
        Dim DELETEConnectionString As New SqlConnection(My.Settings.conRENVATRO)
        Dim DELETECommand As New SqlCommand(sqlDELETE, DELETEConnectionString)
        DELETECommand.Parameters.AddWithValue("@name", cmb_Users.Text)
        Try
        DELETEConnectionString.Open()
        DELETECommand.ExecuteNonQuery()
        Dim principalName As String = My.Computer.Name & "\" & Convert.ToString(cmb_Users.SelectedValue)
        ' The existence check can take a parameter, but DROP USER needs an identifier, so the name
        ' is bracketed with each "]" doubled.
        sqlDELETE = "IF  EXISTS (SELECT * FROM sys.database_principals WHERE name = @principal) DROP USER [" & principalName.Replace("]", "]]") & "]"
        DELETECommand.Parameters.Clear()
        DELETECommand.Parameters.AddWithValue("@principal", principalName)
        DELETECommand.CommandText = sqlDELETE
        DELETECommand.ExecuteNonQuery()
        DELETEConnectionString.Close()
        Finally
            DELETEConnectionString.Dispose()
        End Try
        ' Reached only when no exception occurred; an error leaves the handler after the Finally
        ' has disposed the connection.
        MsgBox("User deleted")
        LoadUsers()
    End Sub

    ''' <summary>
    ''' Sets the password to a fresh random string, passed through HashSHA1 before storing, and sets
    ''' NewPwd to 1. The plain string is shown once in the message box.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim RUSConnection As New SqlConnection(My.Settings.conRENVATRO)
        Dim RUS As String
        Dim xPassword As String
        RUS = "Update Users SET [Pwd] = @Pwd, NewPwd =  1 Where name = @name"
        Dim RUSCommand As New SqlCommand(RUS, RUSConnection)
        RUSConnection.Open()
        xPassword = RandomString()
        RUSCommand.Parameters.AddWithValue("@Pwd", iToothSharedCode.Security.HashSHA1(xPassword))
        RUSCommand.Parameters.AddWithValue("@name", Convert.ToString(cmb_Users.SelectedValue))

        RUSCommand.ExecuteNonQuery()
        RUSConnection.Close()
        MsgBox("Record updated New password for user " & cmb_Users.Text & " is " & xPassword)
        LoadUsers()
    End Sub
    Private Function RandomString() As String
        Dim sb As New System.Text.StringBuilder
        ' The length runs from minCH to maxCH inclusive because SecureNext excludes its upper
        ' bound; each character is drawn evenly from the 62 characters of randCH.
        For ctr As Integer = 1 To SecureNext(minCH, maxCH + 1)
            sb.Append(randCH.Substring(SecureNext(0, randCH.Length), 1))
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Returns a value in [minValue, maxValue) by rejection sampling. maxValue must exceed
    ''' minValue: an equal pair makes range zero and the Mod throws, and a reversed pair makes CUInt
    ''' throw.
    ''' </summary>
    Private Function SecureNext(ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        Dim range As UInteger = CUInt(maxValue - minValue)
        ' limit is the largest multiple of range that does not exceed UInteger.MaxValue, so
        ' rejecting draws at or above it keeps every remainder equally likely. For the length draw
        ' the range is 6: 4294967295 Mod 6 = 3, so limit = 4294967292, and only 4 of the 2^32
        ' values are thrown away.
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod range)
        Dim buffer(3) As Byte
        Dim value As UInteger
        Do
            prng.GetBytes(buffer)
            value = BitConverter.ToUInt32(buffer, 0)
        Loop While value >= limit
        ' The accepted value is reduced to 0..range-1 and shifted by minValue; for the length draw
        ' this gives 5 to 10.
        Return minValue + CInt(value Mod range)
    End Function

End Class
