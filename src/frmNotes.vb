Imports System.Data.SqlClient

''' <summary>
''' Free-text notes kept in tblNotes against the context the opener passes in Tag (a member, a
''' window, "MainWindow"), each with its user and date, newest first.
''' </summary>
Public Class frmNotes

    ''' <summary>
    ''' Context is the first 100 characters of Tag, and both the read and the insert use it, so
    ''' notes saved under a long Tag are found again under the same cut text.
    ''' </summary>
    Private ReadOnly Property Context As String
        Get
            Return Strings.Left(CStr(Tag), 100)
        End Get
    End Property

    Private Sub frmNotes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Context
        ShowNotes()
    End Sub

    Private Sub ShowNotes()
        ' Fill opens and closes the adapter's own connection, and each call binds a new table, so
        ' the grid always shows a fresh read.
        Dim da As New SqlDataAdapter("SELECT NoteDate, UserName, NoteText FROM tblNotes WHERE Context = @Context ORDER BY NoteID DESC", My.Settings.conRENVATRO)
        da.SelectCommand.Parameters.AddWithValue("@Context", Context)
        Dim t As New DataTable
        da.Fill(t)
        DataGridView1.DataSource = t
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Whitespace-only text is ignored, but accepted text is stored untrimmed.
        If Trim(TextBox1.Text) = "" Then Return
        Using cn As New SqlConnection(My.Settings.conRENVATRO)
            Dim cmd As New SqlCommand("INSERT INTO tblNotes (Context, NoteText, UserName, NoteDate) VALUES (@Context, @NoteText, @UserName, @NoteDate)", cn)
            cmd.Parameters.AddWithValue("@Context", Context)
            cmd.Parameters.AddWithValue("@NoteText", TextBox1.Text)
            cmd.Parameters.AddWithValue("@UserName", My.User.Name)
            ' NoteDate is the client's local time.
            cmd.Parameters.AddWithValue("@NoteDate", Now)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        TextBox1.Clear()
        ' Reloads so the new note shows at the top.
        ShowNotes()
    End Sub
End Class
