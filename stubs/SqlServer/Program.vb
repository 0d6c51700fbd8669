' SQL Server stand-in for this project: listens for TDS clients, or loads .sql files (batches split on GO) through the same translation.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Dim port = 14330, loads As New List(Of String), user = "renvatro", pwd = "renvatro"
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--mysql" : Session.MySqlServer = args(i + 1)
                Case "--load" : loads.Add(args(i + 1))
                Case "--user" : user = args(i + 1)
                Case "--password" : pwd = args(i + 1)
                Case "--database" : Session.DefaultDb = args(i + 1)
            End Select
        Next
        If loads.Count > 0 Then Return Load(loads, user, pwd)
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim c = l.AcceptTcpClient()
            c.NoDelay = True
            Dim t As New Thread(Sub() Call New Session(c.GetStream()).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Private Function Load(files As List(Of String), user As String, pwd As String) As Integer
        Dim s As New Session(Stream.Null), failed = 0, total = 0
        s.Open(user, pwd, Session.DefaultDb)
        For Each f In files
            If Not File.Exists(f) Then Console.WriteLine("skipped (not found): " & f) : Continue For
            ' A repeat count after GO is accepted, but the batch runs once, whereas sqlcmd runs it
            ' that many times.
            For Each batch In Regex.Split(File.ReadAllText(f), "^[ \t]*GO[ \t]*(?:\d+)?[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If batch.Trim() = "" Then Continue For
                total += 1
                If Not s.RunBatch(batch, s.NewTr(), &HFD) Then failed += 1
                s.W.Send()
            Next
            Console.WriteLine("loaded " & f)
        Next
        Console.WriteLine(total & " batches, " & failed & " failed")
        Return If(failed > 0, 1, 0)
    End Function
End Module
