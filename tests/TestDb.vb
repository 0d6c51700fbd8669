Imports System.Data.SqlClient

''' <summary>
''' The tests' own reads and writes on the program's database (the connection the program uses).
''' Parameters are @p0, @p1, ... in the order given.
''' </summary>
Public Module TestDb
    Public ReadOnly Property ConString As String
        Get
            Return RenvaTro.My.MySettings.Default.conRENVATRO
        End Get
    End Property

    Private Function Command(ByVal con As SqlConnection, ByVal sql As String, ByVal args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, con)
        For i As Integer = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Public Function Exec(ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Using con As New SqlConnection(ConString)
            con.Open()
            Return Command(con, sql, args).ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Using con As New SqlConnection(ConString)
            con.Open()
            Return Command(con, sql, args).ExecuteScalar()
        End Using
    End Function

    Public Function Table(ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Using con As New SqlConnection(ConString)
            Dim t As New DataTable
            Call New SqlDataAdapter(Command(con, sql, args)).Fill(t)
            Return t
        End Using
    End Function

    ''' <summary>A value no earlier run has used, for keys the test makes.</summary>
    Public Function Unique(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid.ToString("N").Substring(0, 8)
    End Function
End Module
