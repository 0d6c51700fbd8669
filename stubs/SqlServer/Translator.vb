' SQL Server stand-in for this project: rewrites the T-SQL forms the project uses into MariaDB SQL, token by token.
Imports System.Text

''' <summary>
''' Converts a T-SQL batch into a list of Stmt records. Lex splits the text into Tok values, and
''' ParseList and ParseStmt group them into IF, WHILE, BEGIN-block and plain-statement nodes. Top,
''' or Body inside routines and blocks, then lowers those nodes into MariaDB text. Simple picks a
''' handler from each statement's first word, and expressions pass through Rw, which rewrites
''' function calls, system variables, TOP and string +, before Emit writes the tokens back with
''' backquoted names. Several SK kinds, such as Exec, BulkFile, InsertBulk and UseDb, hold fields
''' describing an action rather than finished SQL; BuildCall turns an Exec into setup, a CALL and
''' read-back statements. Mode and Decls are shared state: CreateRoutine and Top set Mode while a
''' body is translated, which changes how variables, SELECT assignments, DECLARE and RETURN are
''' written, and both reset it to 0 afterwards.
''' </summary>
Public Enum TK
    Word
    Ident
    Str
    Num
    Var
    Sys
    Op
    LP
    RP
    Comma
    Semi
    Dot
    Raw
End Enum

Public Class Tok
    Public K As TK, T As String, Sp As Boolean = True
    Sub New(k As TK, t As String, Optional sp As Boolean = True)
        Me.K = k : Me.T = t : Me.Sp = sp
    End Sub
    ReadOnly Property U As String
        Get
            Return T.ToUpperInvariant()
        End Get
    End Property
    Function Iz(ParamArray w As String()) As Boolean
        Return K = TK.Word AndAlso w.Contains(U)
    End Function
    ReadOnly Property IsName As Boolean
        Get
            Return K = TK.Word OrElse K = TK.Ident
        End Get
    End Property
End Class

Public Enum SK
    Sql
    Noop
    SetOpt
    Exec
    BulkFile
    InsertBulk
    UseDb
    Collations
    Ret
    Cond
End Enum

Public Class ExecArg
    Public Name As String, Sql As String, IsOut As Boolean
End Class

Public Class Stmt
    Public Kind As SK, Sql As String, Cmd As Integer, Name As String, Schema As String, Value As String, Flag As Boolean
    Public Thens As New List(Of Stmt), Elses As New List(Of Stmt)
    Public Args As New List(Of ExecArg), Cols As New List(Of String), Opts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
End Class

Public Class CallPlan
    Public Pre As New List(Of String), CallSql As String, Post As New List(Of String)
    Public Reads As New List(Of KeyValuePair(Of ExecArg, String))
End Class

Public Class Translator
    Public Params As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public Values As New Dictionary(Of String, Object)
    Public StringParams As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Database As String = "db_ITooth_Prod"
    Public Columns As Func(Of String, List(Of String()))
    Public IsSchema As Func(Of String, Boolean)
    Public ProcParams As Func(Of String, String, List(Of KeyValuePair(Of String, String)))
    Private Mode As Integer ' 0 batch, 1 procedure body, 2 function body, 3 anonymous block
    Private Decls As New List(Of String)

    Private Shared ReadOnly Starters As New HashSet(Of String) From {"SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DECLARE", "EXEC", "EXECUTE", "IF", "WHILE", "BEGIN",
        "RETURN", "PRINT", "CREATE", "ALTER", "DROP", "TRUNCATE", "USE", "COMMIT", "ROLLBACK", "SAVE", "GRANT", "DENY", "REVOKE", "BULK", "RAISERROR", "THROW", "BREAK", "CONTINUE", "WAITFOR", "MERGE"}
    Private Shared ReadOnly Bound As New HashSet(Of String) From {"SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "ON", "THEN", "ELSE", "WHEN", "CASE", "END", "SET", "VALUES", "BY",
        "HAVING", "IN", "IS", "LIKE", "BETWEEN", "DISTINCT", "LIMIT", "UNION", "ALL", "JOIN", "ORDER", "GROUP", "RETURN", "IF", "INTO", "WHILE", "DEFAULT", "ESCAPE", "EXISTS", "INNER", "LEFT",
        "RIGHT", "OUTER", "CROSS", "FULL", "ASC", "DESC", "DO", "PRINT"}
    Private Shared ReadOnly StrFns As New HashSet(Of String) From {"LTRIM", "RTRIM", "TRIM", "UPPER", "LOWER", "SUBSTRING", "LEFT", "RIGHT", "REPLACE", "CONCAT", "REPEAT", "SPACE", "DATE_FORMAT", "CHAR"}
    Private Shared ReadOnly Hints As String() = {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READUNCOMMITTED", "READCOMMITTED", "TABLOCK", "TABLOCKX", "PAGLOCK", "NOWAIT", "READPAST", "XLOCK", "INDEX"}
    Private Shared ReadOnly TypeNames As New HashSet(Of String) From {"INT", "INTEGER", "BIGINT", "SMALLINT", "TINYINT", "BIT", "DECIMAL", "NUMERIC", "DEC", "MONEY", "SMALLMONEY", "FLOAT", "REAL",
        "DATETIME", "SMALLDATETIME", "DATETIME2", "DATE", "TIME", "DATETIMEOFFSET", "CHAR", "NCHAR", "VARCHAR", "NVARCHAR", "TEXT", "NTEXT", "XML", "SYSNAME", "UNIQUEIDENTIFIER", "BINARY", "VARBINARY", "IMAGE", "SQL_VARIANT"}

    ' ---------- lexer ----------
    Public Shared Function Lex(s As String) As List(Of Tok)
        Dim L As New List(Of Tok), i = 0, n = s.Length, sp = False
        While i < n
            Dim c = s(i), st = i
            If Char.IsWhiteSpace(c) Then sp = True : i += 1 : Continue While
            If c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
                sp = True : Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                Dim d = 0
                Do
                    If i + 1 < n AndAlso s(i) = "/"c AndAlso s(i + 1) = "*"c Then
                        d += 1 : i += 2
                    ElseIf i + 1 < n AndAlso s(i) = "*"c AndAlso s(i + 1) = "/"c Then
                        d -= 1 : i += 2
                    Else
                        i += 1
                    End If
                Loop While d > 0 AndAlso i < n
                sp = True : Continue While
            End If
            Dim k As TK, t As String
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : st = i
                i += 1
                Do While i < n
                    If s(i) = "'"c Then
                        If i + 1 < n AndAlso s(i + 1) = "'"c Then i += 2 : Continue Do
                        Exit Do
                    End If
                    i += 1
                Loop
                i += 1 : k = TK.Str : t = s.Substring(st, Math.Min(i, n) - st)
            ElseIf c = "["c OrElse c = """"c OrElse c = "`"c Then
                Dim cl = If(c = "["c, "]"c, c), sb As New StringBuilder()
                i += 1
                Do While i < n
                    If s(i) = cl Then
                        If i + 1 < n AndAlso s(i + 1) = cl Then sb.Append(cl) : i += 2 : Continue Do
                        Exit Do
                    End If
                    sb.Append(s(i)) : i += 1
                Loop
                i += 1 : k = TK.Ident : t = sb.ToString()
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                If c = "@"c Then i += 1
                k = If(c = "@"c, If(i < n AndAlso s(i) = "@"c, TK.Sys, TK.Var), TK.Word)
                If k = TK.Sys Then i += 1
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_#$@".Contains(s(i))) : i += 1 : End While
                t = s.Substring(st, i - st)
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                If c = "0"c AndAlso i + 1 < n AndAlso (s(i + 1) = "x"c OrElse s(i + 1) = "X"c) Then
                    i += 2
                    While i < n AndAlso Uri.IsHexDigit(s(i)) : i += 1 : End While
                Else
                    While i < n AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c) : i += 1 : End While
                    If i < n AndAlso (s(i) = "e"c OrElse s(i) = "E"c) Then
                        i += 1
                        If i < n AndAlso (s(i) = "+"c OrElse s(i) = "-"c) Then i += 1
                        While i < n AndAlso Char.IsDigit(s(i)) : i += 1 : End While
                    End If
                End If
                k = TK.Num : t = s.Substring(st, i - st)
            Else
                Dim two = If(i + 1 < n, s.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "!<", "!>", "+=", "-=", "*=", "/=", ":=", "||", "::"}.Contains(two) Then
                    k = TK.Op : t = two : i += 2
                Else
                    k = If(c = "("c, TK.LP, If(c = ")"c, TK.RP, If(c = ","c, TK.Comma, If(c = ";"c, TK.Semi, If(c = "."c, TK.Dot, TK.Op)))))
                    t = c : i += 1
                End If
            End If
            L.Add(New Tok(k, t, sp)) : sp = False
        End While
        Return L
    End Function

    ' ---------- small helpers ----------
    Private Shared Function W(t As String) As Tok
        Return New Tok(TK.Word, t)
    End Function
    Private Shared Function R(t As String) As Tok
        Return New Tok(TK.Raw, t)
    End Function
    Public Shared Function Q(s As String) As String
        Return "`" & s.Replace("`", "``") & "`"
    End Function
    Public Shared Function Unquote(s As String) As String
        Return s.Substring(1, s.Length - 2).Replace("''", "'")
    End Function
    Private Shared Function Lit(s As String) As String
        Return "'" & s.Replace("'", "''").Replace("\", "\\") & "'"
    End Function
    Private Shared Function Match(L As List(Of Tok), i As Integer) As Integer
        Dim d = 0
        For j = i To L.Count - 1
            If L(j).K = TK.LP Then d += 1
            If L(j).K = TK.RP Then d -= 1 : If d = 0 Then Return j
        Next
        Throw New Exception("Incorrect syntax: missing ')'.")
    End Function
    Private Shared Function Split(L As List(Of Tok), Optional sep As TK = TK.Comma) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)), cur As New List(Of Tok), d = 0
        For Each t In L
            If t.K = TK.LP Then d += 1
            If t.K = TK.RP Then d -= 1
            If d = 0 AndAlso t.K = sep Then r.Add(cur) : cur = New List(Of Tok) Else cur.Add(t)
        Next
        If cur.Count > 0 OrElse r.Count > 0 Then r.Add(cur)
        Return r
    End Function
    Private Shared Function Find(L As List(Of Tok), from As Integer, ParamArray w As String()) As Integer
        Dim d = 0
        For j = from To L.Count - 1
            If L(j).K = TK.LP Then d += 1
            If L(j).K = TK.RP Then d -= 1
            If d = 0 AndAlso L(j).Iz(w) Then Return j
        Next
        Return -1
    End Function
    Private Shared Function NameEnd(L As List(Of Tok), i As Integer) As Integer
        Dim st = i
        While i < L.Count AndAlso (L(i).K = TK.Dot OrElse (L(i).IsName AndAlso (i = st OrElse L(i - 1).K = TK.Dot))) : i += 1 : End While
        Return i
    End Function
    Private Function Fn(name As String, args As IEnumerable(Of List(Of Tok))) As List(Of Tok)
        Dim o As New List(Of Tok) From {W(name), New Tok(TK.LP, "(", False)}
        Dim first = True
        For Each a In args
            If Not first Then o.Add(New Tok(TK.Comma, ",", False))
            o.AddRange(a) : first = False
        Next
        o.Add(New Tok(TK.RP, ")", False))
        Return o
    End Function
    Private Function Sq(sql As String, cmd As Integer) As Stmt
        Return New Stmt With {.Kind = SK.Sql, .Sql = sql, .Cmd = cmd}
    End Function
    Private Function Expr(L As List(Of Tok)) As String
        Return Emit(Rw(L))
    End Function

    Public Function Emit(L As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder(), prev As Tok = Nothing
        For Each t In L
            Dim s As String
            Select Case t.K
                Case TK.Word : s = If(t.T.All(Function(c) Char.IsLetterOrDigit(c) OrElse c = "_"c), t.T, Q(t.T))
                Case TK.Ident : s = Q(t.T)
                Case TK.Var : s = VarText(t.T)
                Case TK.Str : s = t.T.Replace("\", "\\")
                Case Else : s = t.T
            End Select
            If prev IsNot Nothing AndAlso (t.Sp OrElse (Wordish(prev) AndAlso Wordish(t))) Then sb.Append(" "c)
            sb.Append(s) : prev = t
        Next
        Return sb.ToString()
    End Function
    Private Shared Function Wordish(t As Tok) As Boolean
        Return t.K <> TK.Op AndAlso t.K <> TK.LP AndAlso t.K <> TK.RP AndAlso t.K <> TK.Comma AndAlso t.K <> TK.Semi AndAlso t.K <> TK.Dot
    End Function
    Private Function VarText(name As String) As String
        If Mode = 1 OrElse Mode = 2 Then Return Q(name)
        Dim v As String = Nothing
        If Params.TryGetValue(name, v) Then Return v
        If name.Substring(1).All(Function(c) Char.IsLetterOrDigit(c) OrElse c = "_"c) Then Return name
        Return "@" & Q(name.Substring(1))
    End Function

    ' ---------- statements ----------
    Private Class Node
        Public Kind As String, Toks As List(Of Tok), A As List(Of Node), B As List(Of Node)
    End Class

    Public Function Translate(sql As String) As List(Of Stmt)
        Dim L = Lex(sql), i = 0
        Return Top(ParseList(L, i, False))
    End Function

    ' Batch level: IF runs its test first and then the chosen branch's statements one by one; only WHILE needs a MariaDB block.
    Private Function Top(nodes As List(Of Node)) As List(Of Stmt)
        Dim r As New List(Of Stmt)
        If nodes Is Nothing Then Return r
        For Each nd In nodes
            If nd.Kind = "S" Then
                r.Add(Simple(nd.Toks))
            ElseIf nd.Kind = "BLOCK" Then
                r.AddRange(Top(nd.A))
            ElseIf nd.Kind = "IF" Then
                r.Add(New Stmt With {.Kind = SK.Cond, .Sql = "SELECT CASE WHEN " & Expr(nd.Toks) & " THEN 1 ELSE 0 END", .Thens = Top(nd.A), .Elses = Top(nd.B)})
            Else
                Mode = 3
                Try
                    r.Add(Sq("BEGIN NOT ATOMIC blk: BEGIN " & Body(New List(Of Node) From {nd}) & "END; END", 0))
                Finally
                    Mode = 0
                End Try
            End If
        Next
        Return r
    End Function

    Private Function ParseList(L As List(Of Tok), ByRef i As Integer, untilEnd As Boolean) As List(Of Node)
        Dim r As New List(Of Node)
        Do
            While i < L.Count AndAlso L(i).K = TK.Semi : i += 1 : End While
            If i >= L.Count Then Exit Do
            If untilEnd AndAlso L(i).Iz("END") Then i += 1 : Exit Do
            r.Add(ParseStmt(L, i))
        Loop
        Return r
    End Function

    Private Function ParseStmt(L As List(Of Tok), ByRef i As Integer) As Node
        Dim t = L(i)
        If t.Iz("IF", "WHILE") Then
            Dim j = i + 1, d = 0
            While j < L.Count
                If L(j).K = TK.LP Then d += 1
                If L(j).K = TK.RP Then d -= 1
                If d = 0 AndAlso j > i + 1 AndAlso L(j).K = TK.Word AndAlso Starters.Contains(L(j).U) Then Exit While
                j += 1
            End While
            If j >= L.Count Then Throw New Exception("Incorrect syntax near '" & t.T & "'.")
            Dim nd As New Node With {.Kind = t.U, .Toks = L.GetRange(i + 1, j - i - 1)}
            i = j
            nd.A = New List(Of Node) From {ParseStmt(L, i)}
            While i < L.Count AndAlso L(i).K = TK.Semi : i += 1 : End While
            If t.Iz("IF") AndAlso i < L.Count AndAlso L(i).Iz("ELSE") Then i += 1 : nd.B = New List(Of Node) From {ParseStmt(L, i)}
            Return nd
        End If
        If t.Iz("BEGIN") AndAlso Not (i + 1 < L.Count AndAlso L(i + 1).Iz("TRAN", "TRANSACTION", "DISTRIBUTED")) Then
            i += 1
            Return New Node With {.Kind = "BLOCK", .A = ParseList(L, i, True)}
        End If
        If t.Iz("CREATE", "ALTER") AndAlso i + 1 < L.Count Then
            Dim k = i + 1
            If L(k).Iz("OR") Then k += 2
            If k < L.Count AndAlso L(k).Iz("PROCEDURE", "PROC", "FUNCTION", "VIEW", "TRIGGER") Then
                Dim all As New Node With {.Kind = "S", .Toks = L.GetRange(i, L.Count - i)}
                i = L.Count : Return all
            End If
        End If
        Dim e = ScanEnd(L, i)
        Dim s As New Node With {.Kind = "S", .Toks = L.GetRange(i, e - i)}
        i = e
        If i < L.Count AndAlso L(i).K = TK.Semi Then i += 1
        Return s
    End Function

    Private Function ScanEnd(L As List(Of Tok), i As Integer) As Integer
        Dim first = L(i).U, d = 0, cd = 0, sawSet = False, sawVS = False
        For j = i + 1 To L.Count - 1
            Dim t = L(j)
            If t.K = TK.LP Then d += 1 : Continue For
            If t.K = TK.RP Then d -= 1 : Continue For
            If d > 0 Then Continue For
            If t.K = TK.Semi Then Return j
            If t.K <> TK.Word Then Continue For
            Dim u = t.U
            If u = "CASE" Then cd += 1 : Continue For
            If u = "END" Then
                If cd > 0 Then cd -= 1 : Continue For
                Return j
            End If
            If cd > 0 Then Continue For
            If u = "ELSE" Then Return j
            Dim pu = If(L(j - 1).K = TK.Word, L(j - 1).U, "")
            If Starters.Contains(u) AndAlso Not Continues(first, pu, u, sawSet, sawVS) Then Return j
            If u = "SET" Then sawSet = True
            If u = "VALUES" OrElse u = "SELECT" Then sawVS = True
        Next
        Return L.Count
    End Function

    Private Shared Function Continues(first As String, pu As String, u As String, sawSet As Boolean, sawVS As Boolean) As Boolean
        Select Case u
            Case "SELECT" : Return {"UNION", "ALL", "EXCEPT", "INTERSECT", "FOR"}.Contains(pu) OrElse ((first = "INSERT" OrElse first = "WITH") AndAlso Not sawVS)
            Case "SET" : Return (first = "UPDATE" AndAlso Not sawSet) OrElse pu = "DELETE" OrElse pu = "UPDATE"
            Case "UPDATE", "DELETE" : Return pu = "ON" OrElse pu = "FOR"
            Case "INSERT" : Return pu = "BULK"
            Case "BULK" : Return pu = "INSERT"
            Case "IF" : Return {"TABLE", "VIEW", "PROCEDURE", "PROC", "FUNCTION", "DATABASE", "SCHEMA", "USER", "INDEX", "TRIGGER"}.Contains(pu)
            Case "EXEC", "EXECUTE" : Return first = "INSERT" AndAlso Not sawVS
            Case "DROP", "ALTER" : Return first = "ALTER"
            Case "GRANT" : Return pu = "WITH"
        End Select
        Return False
    End Function

    ' Statements inside a procedure, function or anonymous block, as MariaDB compound-statement text.
    Private Function Body(nodes As List(Of Node)) As String
        Dim sb As New StringBuilder()
        For Each nd In nodes
            Select Case nd.Kind
                Case "S"
                    Dim st = Simple(nd.Toks)
                    Select Case st.Kind
                        Case SK.Sql : sb.Append(st.Sql).Append("; ")
                        Case SK.Noop, SK.SetOpt
                        Case SK.Exec
                            Dim p = BuildCall(st)
                            For Each s In p.Pre.Concat({p.CallSql}).Concat(p.Post) : sb.Append(s).Append("; ") : Next
                        Case Else : Throw New Exception("This statement is not supported inside a block.")
                    End Select
                Case "IF"
                    sb.Append("IF ").Append(Expr(nd.Toks)).Append(" THEN ").Append(Body(nd.A))
                    If nd.B IsNot Nothing Then sb.Append("ELSE ").Append(Body(nd.B))
                    sb.Append("END IF; ")
                Case "WHILE" : sb.Append("WHILE ").Append(Expr(nd.Toks)).Append(" DO ").Append(Body(nd.A)).Append("END WHILE; ")
                Case "BLOCK" : sb.Append(Body(nd.A))
            End Select
        Next
        If sb.Length = 0 Then Return "DO 0; "
        Return sb.ToString()
    End Function

    Private Function Simple(L0 As List(Of Tok)) As Stmt
        Dim L = L0.ToList()
        While L.Last.K = TK.Semi : L.RemoveAt(L.Count - 1) : End While
        Dim f = L(0).U
        Select Case f
            Case "SELECT", "WITH" : Return Sq(Select0(L), &HC1)
            Case "INSERT"
                If L.Count > 1 AndAlso L(1).Iz("BULK") Then Return InsertBulk(L)
                Return Sq(Insert0(L), &HC3)
            Case "UPDATE" : Return Sq(Update0(L), &HC5)
            Case "DELETE" : Return Sq(Delete0(L), &HC4)
            Case "SET" : Return Set0(L)
            Case "DECLARE" : Return Declare0(L)
            Case "EXEC", "EXECUTE" : Return Exec0(L)
            ' BEGIN TRAN maps to START TRANSACTION and its name is dropped. In MariaDB, starting a
            ' transaction while one is open first commits the open one, whereas in SQL Server a
            ' nested BEGIN TRAN only raises @@TRANCOUNT.
            Case "BEGIN" : Return Sq("START TRANSACTION", 0)
            Case "COMMIT" : Return Sq("COMMIT", 0)
            ' Any savepoint or transaction name after ROLLBACK is ignored, so this always rolls
            ' back the whole transaction. SQL Server's ROLLBACK TRAN with a savepoint name undoes
            ' only the work done after that savepoint.
            Case "ROLLBACK" : Return Sq("ROLLBACK", 0)
            Case "SAVE" : Return Sq("SAVEPOINT " & Q(L.Last.T), 0)
            Case "CREATE", "ALTER" : Return Create0(L)
            Case "DROP" : Return Drop0(L)
            Case "USE" : Return New Stmt With {.Kind = SK.UseDb, .Name = L(1).T}
            ' These statements do nothing here. In SQL Server, GRANT, DENY and REVOKE change
            ' permissions and PRINT sends a message to the client.
            Case "GRANT", "DENY", "REVOKE", "PRINT" : Return New Stmt With {.Kind = SK.Noop}
            Case "BULK" : Return BulkFile0(L)
            Case "RAISERROR", "THROW"
                Dim a = Split(If(L(1).K = TK.LP, L.GetRange(2, Match(L, 1) - 2), L.Skip(1).ToList()))
                ' Only the message argument is kept; severity, state and substitution arguments
                ' are dropped. The result is always an error, whereas in SQL Server a RAISERROR
                ' with severity 10 or lower only sends an informational message and the batch
                ' carries on.
                Return Sq("SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = " & Expr(a(If(f = "THROW", 1, 0))), 0)
            Case "RETURN"
                Dim e = L.Skip(1).ToList()
                Select Case Mode
                    Case 0 : Return New Stmt With {.Kind = SK.Ret}
                    Case 1 : Return Sq(If(e.Count = 0, "", "SET `@@ret` = " & Expr(e) & "; ") & "LEAVE proc_body", 0)
                    Case 2 : Return Sq("RETURN " & Expr(e), 0)
                    Case Else : Return Sq("LEAVE blk", 0)
                End Select
        End Select
        Return Sq(Expr(L), 0)
    End Function

    ' SELECT with "@v = expr" items: user variables take :=, procedure variables take INTO.
    Private Function Select0(L As List(Of Tok)) As String
        Dim fromAt = Find(L, 1, "FROM"), d = 0, vars As New List(Of Tok)
        If fromAt < 0 Then fromAt = L.Count
        Dim o As New List(Of Tok)
        For j = 0 To L.Count - 1
            Dim t = L(j)
            If t.K = TK.LP Then d += 1
            If t.K = TK.RP Then d -= 1
            If j < fromAt AndAlso d = 0 AndAlso t.K = TK.Var AndAlso j + 1 < L.Count AndAlso L(j + 1).T = "=" AndAlso
               (L(j - 1).Iz("SELECT", "DISTINCT", "ALL") OrElse L(j - 1).K = TK.Comma OrElse L(j - 1).K = TK.Num OrElse L(j - 1).K = TK.RP) Then
                If Mode = 1 OrElse Mode = 2 Then
                    vars.Add(t) : j += 1 : Continue For
                End If
                o.Add(t) : o.Add(New Tok(TK.Op, ":=")) : j += 1 : Continue For
            End If
            If j = fromAt AndAlso vars.Count > 0 Then o.Add(W("INTO")) : AddList(o, vars)
            o.Add(t)
        Next
        If fromAt = L.Count AndAlso vars.Count > 0 Then o.Add(W("INTO")) : AddList(o, vars)
        Return Expr(o)
    End Function
    Private Shared Sub AddList(o As List(Of Tok), items As IEnumerable(Of Tok))
        Dim first = True
        For Each x In items
            If Not first Then o.Add(New Tok(TK.Comma, ",", False))
            o.Add(x) : first = False
        Next
    End Sub

    ' INSERT without a column list leaves out the identity column, as SQL Server does.
    Private Function Insert0(L As List(Of Tok)) As String
        Dim i = 1
        If L(i).Iz("INTO") Then i += 1
        Dim e = NameEnd(L, i), tbl = Expr(L.GetRange(i, e - i)), cols As List(Of String()) = Nothing, names As List(Of String) = Nothing
        If e < L.Count AndAlso L(e).Iz("VALUES", "SELECT", "DEFAULT", "EXEC", "EXECUTE") Then
            If L(e).Iz("DEFAULT") Then L.RemoveRange(e, 2) : L.InsertRange(e, {W("VALUES"), New Tok(TK.LP, "("), New Tok(TK.RP, ")", False)})
            cols = TryCols(tbl)
            If cols Is Nothing Then Return Expr(L)
            names = cols.Where(Function(c) Not c(2).Contains("auto_increment")).Select(Function(c) c(0)).ToList()
            If names.Count < cols.Count Then
                Dim o As New List(Of Tok) From {New Tok(TK.LP, "(")}
                AddList(o, names.Select(Function(c) New Tok(TK.Ident, c, False)))
                o.Add(New Tok(TK.RP, ")", False))
                L.InsertRange(e, o)
            End If
        ElseIf e < L.Count AndAlso L(e).K = TK.LP AndAlso HasStrParam(L) Then
            cols = TryCols(tbl) : names = Split(L.GetRange(e + 1, Match(L, e) - e - 1)).Select(Function(x) x.Last.T).ToList()
        End If
        Dim v = Find(L, e, "VALUES")
        If cols IsNot Nothing AndAlso v > 0 AndAlso HasStrParam(L) Then
            Dim j = v + 1
            While j < L.Count AndAlso L(j).K = TK.LP
                Dim m = Match(L, j), k = 0
                For x = j + 1 To m - 1
                    If L(x).K = TK.Comma Then k += 1
                    If (L(x).K = TK.Var OrElse L(x).K = TK.Str) AndAlso L(x - 1).K <> TK.Op AndAlso (L(x + 1).K = TK.Comma OrElse x + 1 = m) AndAlso k < names.Count Then DateArg(L, x, cols, names(k))
                Next
                j = m + 1
                If j < L.Count AndAlso L(j).K = TK.Comma Then j += 1
            End While
        End If
        Return Expr(L)
    End Function

    ' A string parameter assigned to a date column is read month first, as SQL Server's default DATEFORMAT does.
    Private Function HasStrParam(L As List(Of Tok)) As Boolean
        Return L.Any(Function(x) x.K = TK.Str OrElse (x.K = TK.Var AndAlso StringParams.Contains(x.T)))
    End Function
    Private Function TryCols(tbl As String) As List(Of String())
        Try
            Return Columns(tbl)
        Catch
            Return Nothing
        End Try
    End Function
    Private Sub DateArg(L As List(Of Tok), x As Integer, cols As List(Of String()), name As String)
        Dim c = cols.FirstOrDefault(Function(y) String.Equals(y(0), name, StringComparison.OrdinalIgnoreCase))
        If c IsNot Nothing AndAlso c(1).StartsWith("date") AndAlso (L(x).K = TK.Str OrElse StringParams.Contains(L(x).T)) Then L(x) = R(Emit(DateFromText(New List(Of Tok) From {L(x)}, 101)))
    End Sub

    ' UPDATE t SET ... FROM sources WHERE ... becomes MariaDB's multi-table UPDATE.
    Private Function Update0(L As List(Of Tok)) As String
        Dim iSet = Find(L, 1, "SET")
        If iSet > 0 AndAlso HasStrParam(L) Then
            Dim cols = TryCols(Expr(L.GetRange(1, iSet - 1))), se = Find(L, iSet, "FROM", "WHERE")
            If cols IsNot Nothing Then
                For x = iSet + 2 To If(se < 0, L.Count, se) - 1
                    If (L(x).K = TK.Var OrElse L(x).K = TK.Str) AndAlso L(x - 1).T = "=" AndAlso L(x - 2).IsName AndAlso (x + 1 = L.Count OrElse L(x + 1).K = TK.Comma OrElse x + 1 = se) Then DateArg(L, x, cols, L(x - 2).T)
                Next
            End If
        End If
        Dim iFrom = If(iSet < 0, -1, Find(L, iSet, "FROM"))
        If iFrom < 0 Then Return Expr(L)
        Dim iWhere = Find(L, iFrom, "WHERE")
        If iWhere < 0 Then iWhere = L.Count
        Dim target = L.GetRange(1, iSet - 1), src = L.GetRange(iFrom + 1, iWhere - iFrom - 1)
        Dim ne = NameEnd(src, 0), al As Tok = Nothing
        If ne < src.Count AndAlso src(ne).Iz("AS") Then
            al = src(ne + 1)
        ElseIf ne < src.Count AndAlso src(ne).IsName AndAlso Not src(ne).Iz("JOIN", "INNER", "LEFT", "RIGHT", "FULL", "CROSS", "OUTER", "WITH", "ON") Then
            al = src(ne)
        End If
        Dim tn = target.Last.T, head As List(Of Tok), qual As List(Of Tok)
        If (al IsNot Nothing AndAlso String.Equals(al.T, tn, StringComparison.OrdinalIgnoreCase)) OrElse
           String.Equals(src(ne - 1).T, tn, StringComparison.OrdinalIgnoreCase) Then
            head = src : qual = If(al IsNot Nothing, New List(Of Tok) From {al}, src.GetRange(0, ne))
        Else
            head = target.Concat({New Tok(TK.Comma, ",", False)}).Concat(src).ToList() : qual = target
        End If
        Dim o As New List(Of Tok) From {L(0)}
        o.AddRange(head) : o.Add(W("SET"))
        Dim first = True
        For Each a In Split(L.GetRange(iSet + 1, iFrom - iSet - 1))
            If Not first Then o.Add(New Tok(TK.Comma, ",", False))
            If a.Count > 1 AndAlso a(0).IsName AndAlso a(1).K = TK.Op Then o.AddRange(qual) : o.Add(New Tok(TK.Dot, ".", False)) : a(0) = New Tok(a(0).K, a(0).T, False)
            o.AddRange(a) : first = False
        Next
        o.AddRange(L.Skip(iWhere))
        Return Expr(o)
    End Function

    Private Function Delete0(L As List(Of Tok)) As String
        Dim i = 1
        If L(i).Iz("TOP") Then i += If(L(i + 1).K = TK.LP, Match(L, i + 1) - i + 1, 2)
        Dim second = Find(L, i + 1, "FROM")
        If L(i).Iz("FROM") AndAlso second > 0 Then
            L.RemoveAt(i)
        ElseIf Not L(i).Iz("FROM") AndAlso Find(L, i, "FROM") < 0 Then
            L.Insert(i, W("FROM"))
        End If
        Return Expr(L)
    End Function

    Private Function Set0(L As List(Of Tok)) As Stmt
        If L(1).K = TK.Var Then Return Sq(Expr(L), 0)
        Dim opt = L(1).U
        If (opt = "FMTONLY" OrElse opt = "NO_BROWSETABLE") AndAlso L.Count > 2 Then Return New Stmt With {.Kind = SK.SetOpt, .Name = opt, .Value = L(2).U}
        ' SNAPSHOT is replaced by REPEATABLE READ, so the session does not get SQL Server's
        ' row-versioned snapshot isolation.
        If opt = "TRANSACTION" Then Return Sq(Emit(L).Replace("SNAPSHOT", "REPEATABLE READ"), 0)
        ' Every other SET option is ignored here, including NOCOUNT, DATEFORMAT, DATEFIRST and
        ' ANSI settings, whereas SQL Server applies them to the session.
        Return New Stmt With {.Kind = SK.Noop}
    End Function

    Private Function Declare0(L As List(Of Tok)) As Stmt
        Dim sets As New List(Of String)
        For Each item In Split(L.Skip(1).ToList())
            If item.Count < 2 OrElse item(0).K <> TK.Var Then Throw New Exception("This DECLARE form is not supported.")
            Dim eq = item.FindIndex(Function(x) x.T = "=")
            Dim ty = item.Skip(If(item(1).Iz("AS"), 2, 1)).Take(If(eq < 0, item.Count, eq) - If(item(1).Iz("AS"), 2, 1)).ToList()
            ' Table variables and cursor variables raise an error here, although SQL Server
            ' supports both forms of DECLARE.
            If ty.Count = 0 OrElse ty(0).Iz("TABLE", "CURSOR") Then Throw New Exception("This DECLARE form is not supported.")
            Dim init = If(eq < 0, Nothing, Expr(item.Skip(eq + 1).ToList()))
            If Mode = 1 OrElse Mode = 2 Then
                Dim dcl = "DECLARE " & Q(item(0).T) & " " & TypeOf0(ty, False)
                If Not Decls.Contains(dcl) Then Decls.Add(dcl)
                If init IsNot Nothing Then sets.Add(Q(item(0).T) & " = " & init)
            Else
                sets.Add(VarText(item(0).T) & " = " & If(init, "NULL"))
            End If
        Next
        If sets.Count = 0 Then Return New Stmt With {.Kind = SK.Noop}
        Return Sq("SET " & String.Join(", ", sets), 0)
    End Function

    Private Function Exec0(L As List(Of Tok)) As Stmt
        Dim i = 1, st As New Stmt With {.Kind = SK.Exec}
        If L(i).K = TK.Var AndAlso i + 1 < L.Count AndAlso L(i + 1).T = "=" Then st.Value = VarText(L(i).T) : i += 2
        ' SQL Server would run the string as a batch; here it is always rejected.
        If L(i).K = TK.LP Then Throw New Exception("Dynamic SQL (EXEC of a string) is not supported.")
        Dim e = NameEnd(L, i), ps = Parts(L.GetRange(i, e - i))
        st.Name = ps.Last : st.Schema = If(ps.Count > 1, ps(ps.Count - 2), Nothing)
        Dim rest = L.Skip(e).ToList()
        If st.Name.StartsWith("sp_tablecollations", StringComparison.OrdinalIgnoreCase) Then
            Return New Stmt With {.Kind = SK.Collations, .Value = Unquote(rest(0).T)}
        End If
        If rest.Count > 0 Then
            For Each a In Split(rest)
                Dim ea As New ExecArg
                If a.Count > 0 AndAlso a.Last.Iz("OUTPUT", "OUT") Then ea.IsOut = True : a.RemoveAt(a.Count - 1)
                If a.Count > 2 AndAlso a(0).K = TK.Var AndAlso a(1).T = "=" Then ea.Name = a(0).T : a = a.Skip(2).ToList()
                ea.Sql = If(a.Count = 1 AndAlso a(0).Iz("DEFAULT"), "NULL", Expr(a))
                st.Args.Add(ea)
            Next
        End If
        Return st
    End Function

    ' The CALL for EXEC/RPC of a procedure: OUT parameters go through user variables, @@ret is the return status.
    Public Function BuildCall(st As Stmt) As CallPlan
        Dim ps = ProcParams(st.Schema, st.Name)
        If ps Is Nothing Then Throw New Exception("Could not find stored procedure '" & st.Name & "'.")
        Dim p As New CallPlan, a As New List(Of String), pos = 0
        Dim positional = st.Args.Where(Function(x) x.Name Is Nothing).ToList()
        p.Pre.Add("SET @__rc = NULL")
        For k = 0 To ps.Count - 1
            Dim nm = ps(k).Key, md = ps(k).Value
            If nm = "@@ret" Then a.Add("@__rc") : Continue For
            Dim arg = st.Args.FirstOrDefault(Function(x) String.Equals(x.Name, nm, StringComparison.OrdinalIgnoreCase))
            If arg Is Nothing AndAlso pos < positional.Count Then arg = positional(pos) : pos += 1
            If md = "IN" Then a.Add(If(arg Is Nothing, "NULL", arg.Sql)) : Continue For
            Dim v = "@__a" & k
            p.Pre.Add("SET " & v & " = " & If(arg IsNot Nothing AndAlso md = "INOUT", arg.Sql, "NULL"))
            a.Add(v)
            If arg IsNot Nothing AndAlso arg.IsOut Then
                p.Reads.Add(New KeyValuePair(Of ExecArg, String)(arg, v))
                If Not st.Flag Then p.Post.Add("SET " & arg.Sql & " = " & v)
            End If
        Next
        p.CallSql = "CALL " & If(st.Schema Is Nothing, "", Q(st.Schema) & ".") & Q(st.Name) & "(" & String.Join(", ", a) & ")"
        If st.Value IsNot Nothing Then p.Post.Add("SET " & st.Value & " = IFNULL(@__rc, 0)")
        Return p
    End Function

    ' Object-name parts with dbo (and an empty part) left out: [db].[dbo].[t] -> db.t, dbo.t -> t, WH.t stays.
    Public Function Parts(L As List(Of Tok)) As List(Of String)
        Return Chain(L).Where(Function(t) t.IsName).Select(Function(t) t.T).ToList()
    End Function

    Private Function Create0(L As List(Of Tok)) As Stmt
        Dim k = 1, repl = L(0).Iz("ALTER")
        If L(k).Iz("OR") Then k += 2 : repl = True
        Dim kind = L(k).U, orr = If(repl, "OR REPLACE ", "")
        Select Case kind
            Case "TABLE"
                If repl Then Return Sq(AlterTable(L, k + 1), 0)
                Return Sq(CreateTable(L, k + 1), 0)
            Case "VIEW"
                Dim e = NameEnd(L, k + 1), asAt = Find(L, e, "AS")
                Dim cols = If(L(e).K = TK.LP, " " & Expr(L.GetRange(e, Match(L, e) - e + 1)), "")
                Return Sq("CREATE " & orr & "VIEW " & Expr(L.GetRange(k + 1, e - k - 1)) & cols & " AS " & Select0(L.Skip(asAt + 1).ToList()), 0)
            Case "PROCEDURE", "PROC", "FUNCTION" : Return Sq(CreateRoutine(L, k, orr), 0)
            Case "SCHEMA", "DATABASE"
                If repl Then Return New Stmt With {.Kind = SK.Noop}
                Return Sq("CREATE DATABASE IF NOT EXISTS " & Q(L(k + 1).T), 0)
            Case "UNIQUE", "CLUSTERED", "NONCLUSTERED", "INDEX"
                Dim o = L.Where(Function(x) Not x.Iz("CLUSTERED", "NONCLUSTERED")).ToList()
                Dim lp = o.FindIndex(Function(x) x.K = TK.LP)
                Return Sq(Expr(o.Take(Match(o, lp) + 1).ToList()), 0)
            Case "USER" : Return Sq("CREATE USER " & Lit(L(k + 1).T) & "@'%' ACCOUNT LOCK", 0)
            ' CREATE LOGIN, ROLE, TYPE, TRIGGER and STATISTICS produce no statement here, whereas
            ' SQL Server creates those objects. The matching DROP forms in Drop0 are also no-ops.
            Case "LOGIN", "ROLE", "TYPE", "TRIGGER", "STATISTICS" : Return New Stmt With {.Kind = SK.Noop}
        End Select
        Return Sq(Expr(L), 0)
    End Function

    Private Function Drop0(L As List(Of Tok)) As Stmt
        Dim kind = L(1).U
        Select Case kind
            Case "USER" : Return Sq("DROP USER IF EXISTS " & Lit(L.Last.T) & "@'%'", 0)
            Case "SCHEMA" : Return Sq("DROP DATABASE " & Expr(L.Skip(2).ToList()), 0)
            Case "PROC" : L(1) = W("PROCEDURE")
            Case "INDEX"
                If Find(L, 2, "ON") < 0 Then
                    Dim p = Parts(L.Skip(2).ToList())
                    Return Sq("DROP INDEX " & Q(p.Last) & " ON " & String.Join(".", p.Take(p.Count - 1).Select(AddressOf Q)), 0)
                End If
            Case "LOGIN", "ROLE", "TYPE", "TRIGGER", "STATISTICS" : Return New Stmt With {.Kind = SK.Noop}
        End Select
        Return Sq(Expr(L), 0)
    End Function

    Private Function InsertBulk(L As List(Of Tok)) As Stmt
        Dim e = NameEnd(L, 2), st As New Stmt With {.Kind = SK.InsertBulk, .Name = Expr(L.GetRange(2, e - 2))}
        If e < L.Count AndAlso L(e).K = TK.LP Then
            Dim m = Match(L, e)
            For Each c In Split(L.GetRange(e + 1, m - e - 1)) : st.Cols.Add(c(0).T) : Next
            st.Flag = L.Skip(m).Any(Function(x) x.Iz("KEEP_IDENTITY"))
        End If
        Return st
    End Function

    Private Function BulkFile0(L As List(Of Tok)) As Stmt
        Dim fromAt = Find(L, 2, "FROM")
        Dim st As New Stmt With {.Kind = SK.BulkFile, .Name = Expr(L.GetRange(2, fromAt - 2)), .Value = Unquote(L(fromAt + 1).T)}
        Dim w = Find(L, fromAt, "WITH")
        If w > 0 Then
            For Each o In Split(L.GetRange(w + 2, Match(L, w + 1) - w - 2))
                st.Opts(o(0).U) = If(o.Count > 2, If(o(2).K = TK.Str, Unquote(o(2).T), o(2).T), "")
            Next
        End If
        Return st
    End Function

    ' ---------- DDL ----------
    Private Function TypeOf0(ty As List(Of Tok), forCast As Boolean) As String
        Dim a As String = Nothing, lp = ty.FindIndex(Function(x) x.K = TK.LP)
        Dim ty0 = ty.Take(If(lp < 0, ty.Count, lp)).Where(Function(x) x.IsName).Last.U
        If lp >= 0 Then a = String.Join("", ty.Skip(lp + 1).Take(Match(ty, lp) - lp - 1).Select(Function(x) x.T)).ToUpperInvariant()
        Dim n = 0
        Integer.TryParse(If(a, ""), n)
        If forCast Then
            Select Case ty0
                Case "INT", "INTEGER", "BIGINT", "SMALLINT", "TINYINT", "BIT" : Return "SIGNED"
                Case "DECIMAL", "NUMERIC", "DEC" : Return "DECIMAL(" & If(a, "18,0") & ")"
                Case "MONEY", "SMALLMONEY" : Return "DECIMAL(19,4)"
                Case "FLOAT", "REAL" : Return "DOUBLE"
                Case "DATETIME", "SMALLDATETIME", "DATETIME2", "DATETIMEOFFSET" : Return "DATETIME"
                Case "DATE", "TIME" : Return ty0
                Case "BINARY", "VARBINARY", "IMAGE" : Return "BINARY"
            End Select
            Return If(n > 0, "CHAR(" & n & ")", "CHAR")
        End If
        Select Case ty0
            Case "INT", "INTEGER" : Return "INT"
            Case "BIGINT", "SMALLINT" : Return ty0
            Case "TINYINT" : Return "TINYINT UNSIGNED"
            Case "BIT" : Return "TINYINT(1)"
            Case "DECIMAL", "NUMERIC", "DEC" : Return "DECIMAL(" & If(a, "18,0") & ")"
            Case "MONEY" : Return "DECIMAL(19,4)"
            Case "SMALLMONEY" : Return "DECIMAL(10,4)"
            Case "FLOAT" : Return If(n > 0 AndAlso n <= 24, "FLOAT", "DOUBLE")
            Case "REAL" : Return "FLOAT"
            Case "DATETIME" : Return "DATETIME(3)"
            Case "SMALLDATETIME" : Return "DATETIME"
            Case "DATETIME2", "DATETIMEOFFSET" : Return "DATETIME(" & Math.Min(If(a Is Nothing, 6, n), 6) & ")"
            Case "DATE", "TIME" : Return ty0
            Case "CHAR", "NCHAR" : Return If(n > 255, "VARCHAR(", "CHAR(") & Math.Max(n, 1) & ")"
            Case "VARCHAR", "NVARCHAR"
                If a = "MAX" Then Return "LONGTEXT"
                Return If(n > 2000, "TEXT", "VARCHAR(" & Math.Max(n, 1) & ")")
            Case "TEXT", "NTEXT", "XML", "SQL_VARIANT" : Return "LONGTEXT"
            Case "SYSNAME" : Return "VARCHAR(128)"
            Case "UNIQUEIDENTIFIER" : Return "CHAR(36)"
            Case "BINARY" : Return "BINARY(" & Math.Max(n, 1) & ")"
            Case "VARBINARY" : Return If(a = "MAX" OrElse n > 8000, "LONGBLOB", "VARBINARY(" & Math.Max(n, 1) & ")")
            Case "IMAGE" : Return "LONGBLOB"
            Case "TIMESTAMP", "ROWVERSION" : Return "BINARY(8)"
        End Select
        Throw New Exception("Column, parameter, or variable: cannot find data type " & ty0 & ".")
    End Function

    Private Function CreateTable(L As List(Of Tok), k As Integer) As String
        Dim e = NameEnd(L, k), m = Match(L, e)
        Dim items As New List(Of String), idents As New List(Of String), pkFirst As String = Nothing
        For Each el In Split(L.GetRange(e + 1, m - e - 1))
            If el.Count = 0 Then Continue For
            If el(0).Iz("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then
                Dim c = Constraint(el)
                Dim pk = c.FindIndex(Function(x) x.Iz("PRIMARY"))
                If pk >= 0 Then pkFirst = c(c.FindIndex(pk, Function(x) x.K = TK.LP) + 1).T
                items.Add(Expr(c))
            Else
                items.Add(ColumnDef(el, idents))
                If el.Any(Function(x) x.Iz("PRIMARY")) Then pkFirst = el(0).T
            End If
        Next
        For Each c In idents
            If Not String.Equals(c, pkFirst, StringComparison.OrdinalIgnoreCase) Then items.Add("KEY (" & Q(c) & ")")
        Next
        Return "CREATE TABLE " & Expr(L.GetRange(k, e - k)) & " (" & String.Join(", ", items) & ")"
    End Function

    Private Function Constraint(el As List(Of Tok)) As List(Of Tok)
        Dim o As New List(Of Tok), i = 0
        While i < el.Count
            Dim t = el(i)
            If t.Iz("CLUSTERED", "NONCLUSTERED") Then
                i += 1
            ElseIf t.Iz("WITH") AndAlso i + 1 < el.Count AndAlso el(i + 1).K = TK.LP Then
                i = Match(el, i + 1) + 1
            ElseIf t.Iz("ON") AndAlso i + 1 < el.Count AndAlso el(i + 1).IsName AndAlso Not el(i + 1).Iz("DELETE", "UPDATE") Then
                i += 2
            ElseIf t.Iz("NOT") AndAlso i + 2 < el.Count AndAlso el(i + 1).Iz("FOR") Then
                i += 3
            Else
                o.Add(t) : i += 1
            End If
        End While
        Return o
    End Function

    Private Function ColumnDef(el As List(Of Tok), idents As List(Of String)) As String
        Dim j = 1
        While j + 1 < el.Count AndAlso el(j + 1).K = TK.Dot : j += 2 : End While
        Dim te = j + 1
        If te < el.Count AndAlso el(te).K = TK.LP Then te = Match(el, te) + 1
        Dim sb As New StringBuilder(Q(el(0).T) & " " & TypeOf0(el.GetRange(j, te - j), False))
        Dim rest As New List(Of Tok), i = te
        While i < el.Count
            Dim t = el(i)
            If t.Iz("IDENTITY") Then
                rest.Add(R("AUTO_INCREMENT")) : idents.Add(el(0).T)
                i += 1
                If i < el.Count AndAlso el(i).K = TK.LP Then i = Match(el, i) + 1
            ElseIf t.Iz("CONSTRAINT", "COLLATE") Then
                i += 2
            ElseIf t.Iz("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE", "FILESTREAM") Then
                i += 1
            ElseIf t.Iz("NOT") AndAlso i + 1 < el.Count AndAlso el(i + 1).Iz("FOR") Then
                i += 3
            ElseIf t.Iz("DEFAULT") Then
                Dim s = i + 1, ee = s + 1
                If el(s).K = TK.LP Then
                    ee = Match(el, s) + 1
                ElseIf ee < el.Count AndAlso el(ee).K = TK.LP Then
                    ee = Match(el, ee) + 1
                End If
                rest.Add(R("DEFAULT (" & Expr(el.GetRange(s, ee - s)) & ")"))
                i = ee
            Else
                rest.Add(t) : i += 1
            End If
        End While
        Return sb.ToString() & " " & Expr(rest)
    End Function

    Private Function AlterTable(L As List(Of Tok), k As Integer) As String
        Dim e = NameEnd(L, k), head = "ALTER TABLE " & Expr(L.GetRange(k, e - k)) & " "
        Dim i = e
        If L(i).Iz("WITH") Then i += 2
        ' Turning constraint checking on or off becomes DO 0, so nothing changes, whereas SQL
        ' Server enables or disables checking of those constraints.
        If L(i).Iz("CHECK", "NOCHECK") Then Return "DO 0"
        If L(i).Iz("ALTER") Then
            Return head & "MODIFY COLUMN " & ColumnDef(L.Skip(i + 2).ToList(), New List(Of String))
        End If
        If L(i).Iz("ADD") Then
            Dim adds As New List(Of String)
            For Each el In Split(L.Skip(i + 1).ToList())
                Dim df = el.FindIndex(Function(x) x.Iz("DEFAULT")), forAt = el.FindIndex(Function(x) x.Iz("FOR"))
                If el(0).Iz("CONSTRAINT") AndAlso df > 0 AndAlso forAt > df Then
                    adds.Add("ALTER COLUMN " & Expr(el.Skip(forAt + 1).ToList()) & " SET DEFAULT (" & Expr(el.GetRange(df + 1, forAt - df - 1)) & ")")
                ElseIf el(0).Iz("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then
                    adds.Add("ADD " & Expr(Constraint(el)))
                Else
                    adds.Add("ADD " & ColumnDef(el, New List(Of String)))
                End If
            Next
            Return head & String.Join(", ", adds)
        End If
        Return head & Expr(L.Skip(i).ToList())
    End Function

    Private Function CreateRoutine(L As List(Of Tok), k As Integer, orr As String) As String
        Dim isFn = L(k).Iz("FUNCTION"), e = NameEnd(L, k + 1), i = e
        Dim name = Expr(L.GetRange(k + 1, e - k - 1))
        Dim ps As New List(Of String), pend = Find(L, i, "AS", "RETURNS")
        Dim plist = L.GetRange(i, pend - i)
        If Find(plist, 0, "WITH") >= 0 Then plist = plist.Take(Find(plist, 0, "WITH")).ToList()
        If plist.Count > 0 AndAlso plist(0).K = TK.LP Then plist = plist.GetRange(1, Match(plist, 0) - 1)
        For Each p In Split(plist)
            If p.Count = 0 Then Continue For
            Dim md = If(p.Any(Function(x) x.Iz("OUTPUT", "OUT")), "INOUT ", "IN ")
            Dim te = p.FindIndex(1, Function(x) x.T = "=" OrElse x.Iz("OUTPUT", "OUT", "READONLY"))
            Dim ty = p.GetRange(1, If(te < 0, p.Count, te) - 1).Where(Function(x) Not x.Iz("AS", "VARYING")).ToList()
            ps.Add(If(isFn, "", md) & Q(p(0).T) & " " & TypeOf0(ty, False))
        Next
        Dim ret = ""
        If isFn Then
            Dim asAt = Find(L, pend + 1, "AS", "BEGIN")
            ret = " RETURNS " & TypeOf0(L.GetRange(pend + 1, asAt - pend - 1).Where(Function(x) Not x.Iz("WITH", "SCHEMABINDING")).ToList(), False)
            pend = asAt - If(L(asAt).Iz("BEGIN"), 1, 0)
        Else
            pend = Find(L, pend, "AS")
            ps.Add("OUT `@@ret` INT")
        End If
        Dim bodyToks = L.Skip(pend + 1).ToList(), j = 0
        Mode = If(isFn, 2, 1) : Decls.Clear()
        Try
            Dim b = Body(ParseList(bodyToks, j, False))
            Return "CREATE " & orr & If(isFn, "FUNCTION ", "PROCEDURE ") & name & "(" & String.Join(", ", ps) & ")" & ret &
                   " proc_body: BEGIN " & String.Join("", Decls.Select(Function(x) x & "; ")) & b & "END"
        Finally
            Mode = 0
        End Try
    End Function

    ' ---------- expressions ----------
    Private Function Rw(L As List(Of Tok)) As List(Of Tok)
        Dim o As New List(Of Tok), i = 0, limit As List(Of Tok) = Nothing, limitAt = -1
        While i < L.Count
            Dim t = L(i)
            If t.K = TK.LP Then
                Dim j = Match(L, i)
                o.Add(t) : o.AddRange(Rw(L.GetRange(i + 1, j - i - 1))) : o.Add(L(j)) : i = j + 1 : Continue While
            End If
            If t.K = TK.Sys Then
                Dim m = SysVar(t.U)
                o.Add(If(m Is Nothing, t, New Tok(TK.Raw, m, t.Sp))) : i += 1 : Continue While
            End If
            If t.K = TK.Word AndAlso i + 1 < L.Count AndAlso L(i + 1).K = TK.LP Then
                Dim j = Match(L, i + 1)
                Dim f = Func(t, L.GetRange(i + 2, j - i - 2))
                If f IsNot Nothing Then f(0).Sp = t.Sp : o.AddRange(f) : i = j + 1 : Continue While
            End If
            If t.Iz("TOP") AndAlso o.Count > 0 AndAlso o.Last.Iz("SELECT", "DISTINCT", "ALL", "UPDATE", "DELETE") Then
                Dim n As List(Of Tok)
                i += 1
                If L(i).K = TK.LP Then
                    Dim j = Match(L, i) : n = Rw(L.GetRange(i + 1, j - i - 1)) : i = j + 1
                Else
                    n = New List(Of Tok) From {L(i)} : i += 1
                End If
                Dim pct = i < L.Count AndAlso L(i).Iz("PERCENT")
                If pct Then i += 1
                ' WITH TIES is dropped, so at most n rows come back. SQL Server also returns any
                ' further rows that tie with the last row on the ORDER BY columns.
                If i + 1 < L.Count AndAlso L(i).Iz("WITH") AndAlso L(i + 1).Iz("TIES") Then i += 2
                If pct Then
                    ' SQL Server accepts any percentage; here only 100 PERCENT is accepted, and it
                    ' is dropped, returning every row.
                    If Emit(n) <> "100" Then Throw New Exception("TOP n PERCENT is only supported for 100 PERCENT.")
                Else
                    limit = n : limitAt = o.Count
                End If
                Continue While
            End If
            If t.Iz("WITH") AndAlso i + 2 < L.Count AndAlso L(i + 1).K = TK.LP AndAlso L(i + 2).Iz(Hints) Then i = Match(L, i + 1) + 1 : Continue While
            If t.IsName OrElse t.K = TK.Dot Then
                Dim j = i + 1
                While j < L.Count AndAlso (L(j).K = TK.Dot OrElse (L(j - 1).K = TK.Dot AndAlso (L(j).IsName OrElse L(j).T = "*"))) : j += 1 : End While
                If j - i > 1 OrElse t.K = TK.Dot Then
                    Dim c = Chain(L.GetRange(i, j - i))
                    c(0).Sp = t.Sp
                    If c.Count = 1 AndAlso c(0).K = TK.Raw AndAlso (j >= L.Count OrElse Not L(j).IsName OrElse L(j).Iz("WHERE", "ORDER", "GROUP", "JOIN", "INNER", "LEFT", "RIGHT", "ON", "UNION")) Then
                        c.Add(W("AS")) : c.Add(W("database_principals"))
                    End If
                    o.AddRange(c) : i = j : Continue While
                End If
            End If
            o.Add(t) : i += 1
        End While
        If limit IsNot Nothing Then
            Dim at = o.Count, d = 0
            For k = limitAt To o.Count - 1
                If o(k).K = TK.LP Then d += 1
                If o(k).K = TK.RP Then d -= 1
                If d = 0 AndAlso o(k).Iz("UNION", "EXCEPT", "INTERSECT") Then at = k : Exit For
            Next
            o.InsertRange(at, {W("LIMIT")}.Concat(limit))
        End If
        ConcatPass(o)
        Return o
    End Function

    Private Function Chain(L As List(Of Tok)) As List(Of Tok)
        Dim parts As New List(Of Tok), cur As Tok = Nothing
        For Each t In L
            If t.K = TK.Dot Then parts.Add(cur) : cur = Nothing Else cur = t
        Next
        parts.Add(cur)
        For k = parts.Count - 2 To 0 Step -1
            If parts(k) Is Nothing OrElse (parts(k).IsName AndAlso parts(k).U = "DBO") Then parts.RemoveAt(k)
        Next
        If parts.Count >= 3 AndAlso String.Equals(parts(0).T, Database, StringComparison.OrdinalIgnoreCase) AndAlso IsSchema IsNot Nothing AndAlso IsSchema(parts(1).T) Then parts.RemoveAt(0)
        If parts.Count = 2 AndAlso parts(0).U = "SYS" AndAlso parts(1).U = "DATABASE_PRINCIPALS" Then
            Return New List(Of Tok) From {R("(SELECT User AS name, 'S' AS type FROM mysql.user)")}
        End If
        Dim o As New List(Of Tok)
        For k = 0 To parts.Count - 1
            If k > 0 Then o.Add(New Tok(TK.Dot, ".", False))
            o.Add(New Tok(parts(k).K, parts(k).T, False))
        Next
        Return o
    End Function

    Private Shared Function SysVar(u As String) As String
        Select Case u
            Case "@@IDENTITY" : Return "LAST_INSERT_ID()"
            Case "@@ROWCOUNT" : Return "ROW_COUNT()"
            ' @@in_transaction is 0 or 1, while SQL Server's @@TRANCOUNT counts nested BEGIN TRAN
            ' levels. For example, after two nested BEGIN TRAN statements, SQL Server reports 2.
            Case "@@TRANCOUNT" : Return "@@in_transaction"
            ' @@ERROR is always 0 here. In SQL Server it holds the error number raised by the
            ' previous statement.
            Case "@@ERROR" : Return "0"
            Case "@@SPID" : Return "CONNECTION_ID()"
            Case "@@SERVERNAME" : Return "@@hostname"
        End Select
        Return Nothing
    End Function

    Private Shared Function Unit(t As Tok) As String
        Select Case t.U
            Case "YEAR", "YY", "YYYY" : Return "YEAR"
            Case "QUARTER", "QQ", "Q" : Return "QUARTER"
            Case "MONTH", "MM", "M" : Return "MONTH"
            Case "DAY", "DD", "D", "DAYOFYEAR", "DY", "Y", "WEEKDAY", "DW" : Return "DAY"
            Case "WEEK", "WK", "WW" : Return "WEEK"
            Case "HOUR", "HH" : Return "HOUR"
            Case "MINUTE", "MI", "N" : Return "MINUTE"
            Case "SECOND", "SS", "S" : Return "SECOND"
        End Select
        Return "MICROSECOND"
    End Function

    ' Function calls MariaDB spells differently; Nothing leaves the call as it is.
    Private Function Func(t As Tok, argToks As List(Of Tok)) As List(Of Tok)
        Dim u = t.U
        Select Case u
            Case "ISNULL", "LEN", "DATALENGTH", "GETDATE", "GETUTCDATE", "SYSDATETIME", "NEWID", "SCOPE_IDENTITY", "CHARINDEX", "REPLICATE", "COUNT_BIG", "IIF",
                 "CONVERT", "CAST", "DATEADD", "DATEDIFF", "DATEPART", "OBJECT_ID"
            Case Else : Return Nothing
        End Select
        If u = "CAST" Then
            Dim asAt = Find(argToks, 0, "AS")
            Return Fn("CAST", {Rw(argToks.Take(asAt).ToList()).Concat({W("AS"), R(TypeOf0(argToks.Skip(asAt + 1).ToList(), True))}).ToList()})
        End If
        Dim raw = Split(argToks), a = raw.Select(Function(x) Rw(x)).ToList()
        Select Case u
            Case "ISNULL" : Return If(a.Count = 2, Fn("IFNULL", a), Nothing)
            Case "LEN" : Return Fn("CHAR_LENGTH", {Fn("RTRIM", a)})
            Case "DATALENGTH" : Return Fn("LENGTH", a)
            ' NOW() without an argument gives whole seconds. SQL Server's GETDATE returns a
            ' datetime that carries milliseconds.
            Case "GETDATE" : Return New List(Of Tok) From {R("NOW()")}
            Case "GETUTCDATE" : Return New List(Of Tok) From {R("UTC_TIMESTAMP()")}
            Case "SYSDATETIME" : Return New List(Of Tok) From {R("NOW(6)")}
            Case "NEWID" : Return New List(Of Tok) From {R("UUID()")}
            Case "SCOPE_IDENTITY" : Return New List(Of Tok) From {R("LAST_INSERT_ID()")}
            Case "CHARINDEX" : Return Fn("LOCATE", a)
            Case "REPLICATE" : Return Fn("REPEAT", a)
            Case "COUNT_BIG" : Return Fn("COUNT", a)
            Case "IIF" : Return Fn("IF", a)
            Case "DATEADD" : Return Fn("TIMESTAMPADD", {New List(Of Tok) From {R(Unit(raw(0)(0)))}, a(1), a(2)})
            Case "DATEPART"
                Select Case raw(0)(0).U
                    ' DAYOFWEEK always numbers Sunday as 1. SQL Server's weekday number depends on
                    ' the session's DATEFIRST setting, and SET DATEFIRST is ignored by Set0.
                    Case "WEEKDAY", "DW" : Return Fn("DAYOFWEEK", {a(1)})
                    Case "DAYOFYEAR", "DY", "Y" : Return Fn("DAYOFYEAR", {a(1)})
                End Select
                Return Fn("EXTRACT", {New List(Of Tok) From {R(Unit(raw(0)(0))), W("FROM")}.Concat(a(1)).ToList()})
            Case "DATEDIFF"
                Dim x = Emit(a(1)), y = Emit(a(2))
                Select Case Unit(raw(0)(0))
                    Case "YEAR" : Return New List(Of Tok) From {R("(YEAR(" & y & ") - YEAR(" & x & "))")}
                    Case "MONTH" : Return New List(Of Tok) From {R("((YEAR(" & y & ") - YEAR(" & x & ")) * 12 + MONTH(" & y & ") - MONTH(" & x & "))")}
                    Case "DAY" : Return New List(Of Tok) From {R("DATEDIFF(" & y & ", " & x & ")")}
                End Select
                Return Fn("TIMESTAMPDIFF", {New List(Of Tok) From {R(Unit(raw(0)(0)))}, a(1), a(2)})
            Case "OBJECT_ID"
                Dim p = Parts(Lex(Unquote(raw(0)(0).T)))
                Dim sch = If(p.Count > 1, Lit(p(p.Count - 2).ToLowerInvariant()), "DATABASE()"), nm = Lit(p.Last)
                ' Yields 1 when a table, view or routine with that name exists and NULL otherwise,
                ' not a real object id as in SQL Server. Any second argument giving an object type
                ' is ignored.
                Return New List(Of Tok) From {R("(SELECT 1 FROM information_schema.TABLES WHERE TABLE_SCHEMA = " & sch & " AND TABLE_NAME = " & nm &
                    " UNION ALL SELECT 1 FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = " & sch & " AND ROUTINE_NAME = " & nm & " LIMIT 1)")}
            Case "CONVERT"
                If raw(0).Count = 0 OrElse Not raw(0)(0).IsName OrElse Not TypeNames.Contains(raw(0)(0).U) Then Return Nothing
                Dim ty = raw(0)(0).U, style = -1
                If a.Count > 2 Then Integer.TryParse(Emit(a(2)), style)
                If ty = "DATE" Then Return Fn("DATE", {DateFromText(a(1), If(style < 0, 101, style))})
                If {"DATETIME", "SMALLDATETIME", "DATETIME2"}.Contains(ty) Then Return DateFromText(a(1), If(style < 0, 101, style))
                If {"CHAR", "NCHAR", "VARCHAR", "NVARCHAR"}.Contains(ty) AndAlso style >= 0 Then Return Fn("DATE_FORMAT", {a(1), New List(Of Tok) From {R(Lit(DateFmt(style)))}})
                Return Fn("CAST", {a(1).Concat({W("AS"), R(TypeOf0(raw(0), True))}).ToList()})
        End Select
        Return Nothing
    End Function

    Private Shared Function DateFmt(style As Integer) As String
        Dim y = If(style >= 100, "%Y", "%y")
        Select Case style Mod 100
            Case 1 : Return "%m/%d/" & y
            Case 2 : Return y & ".%m.%d"
            Case 3 : Return "%d/%m/" & y
            Case 4 : Return "%d.%m." & y
            Case 5 : Return "%d-%m-" & y
            Case 8 : Return "%H:%i:%s"
            Case 10 : Return "%m-%d-" & y
            Case 11 : Return y & "/%m/%d"
            Case 12 : Return y & "%m%d"
            Case 20, 21, 26 : Return "%Y-%m-%d %H:%i:%s"
            Case 23 : Return "%Y-%m-%d"
        End Select
        Return "%Y-%m-%d %H:%i:%s"
    End Function

    ' CONVERT(datetime, text, style): the style's day/month order first, then SQL Server's default mdy, then ISO.
    Private Function DateFromText(x As List(Of Tok), style As Integer) As List(Of Tok)
        Dim d = DateFmt(style), fmts As New List(Of String)
        If Not d.Contains("%H") Then fmts.AddRange({d & " %h:%i:%s %p", d & " %H:%i:%s", d})
        If Not d.StartsWith("%d") Then fmts.AddRange({"%m/%d/%Y %h:%i:%s %p", "%m/%d/%Y %H:%i:%s", "%m/%d/%Y"})
        Dim xs = Emit(x)
        Return New List(Of Tok) From {R("COALESCE(" & String.Join(", ", fmts.Distinct().Select(Function(f) "STR_TO_DATE(" & xs & ", " & Lit(f) & ")")) & ", CAST(" & xs & " AS DATETIME))")}
    End Function

    ' String + : a chain of + with a string operand becomes CONCAT(...).
    Private Sub ConcatPass(o As List(Of Tok))
        Dim i = 0
        While i < o.Count
            Dim p = -1, d = 0
            For k = i To o.Count - 1
                If o(k).K = TK.LP Then d += 1
                If o(k).K = TK.RP Then d -= 1
                If d = 0 AndAlso o(k).K = TK.Op AndAlso o(k).T = "+" Then p = k : Exit For
            Next
            If p < 0 Then Exit While
            Dim s = p - 1
            d = 0
            While s >= 0
                If o(s).K = TK.RP Then d += 1
                If o(s).K = TK.LP Then d -= 1
                If d = 0 AndAlso IsBound(o(s)) Then Exit While
                s -= 1
            End While
            Dim terms As New List(Of List(Of Tok)) From {o.GetRange(s + 1, p - s - 1)}, q = p, e = p
            Do
                Dim k = q + 1
                d = 0
                While k < o.Count
                    If d = 0 AndAlso (IsBound(o(k)) OrElse (o(k).K = TK.Op AndAlso o(k).T = "+")) Then Exit While
                    If o(k).K = TK.LP Then d += 1
                    If o(k).K = TK.RP Then d -= 1
                    k += 1
                End While
                terms.Add(o.GetRange(q + 1, k - q - 1)) : e = k
                If k < o.Count AndAlso o(k).T = "+" AndAlso o(k).K = TK.Op Then q = k Else Exit Do
            Loop
            Dim minus = (s >= 0 AndAlso o(s).T = "-") OrElse (e < o.Count AndAlso o(e).T = "-")
            If terms.All(Function(x) x.Count > 0) AndAlso Not minus AndAlso terms.Any(AddressOf Stringy) Then
                Dim f = Fn("CONCAT", terms)
                f(0).Sp = o(s + 1).Sp
                o.RemoveRange(s + 1, e - s - 1) : o.InsertRange(s + 1, f)
                i = s + 1 + f.Count
            Else
                i = e
            End If
        End While
    End Sub
    Private Shared Function IsBound(t As Tok) As Boolean
        Return t.K = TK.Comma OrElse t.K = TK.Semi OrElse (t.K = TK.Word AndAlso Bound.Contains(t.U)) OrElse (t.K = TK.Op AndAlso Not {"+", "*", "/", "%", "||"}.Contains(t.T))
    End Function
    Private Function Stringy(x As List(Of Tok)) As Boolean
        If x.Count = 1 Then Return x(0).K = TK.Str OrElse (x(0).K = TK.Var AndAlso StringParams.Contains(x(0).T))
        If x(0).K = TK.Word AndAlso x(1).K = TK.LP AndAlso Match(x, 1) = x.Count - 1 Then
            If StrFns.Contains(x(0).U) Then Return True
            If x(0).Iz("CAST") Then Return x.Any(Function(y) y.K = TK.Raw AndAlso y.T.StartsWith("CHAR"))
            If x(0).Iz("IFNULL", "COALESCE") Then Return x.Any(Function(y) y.K = TK.Str)
        End If
        Return x(0).K = TK.LP AndAlso Match(x, 0) = x.Count - 1 AndAlso x(1).Iz("CONCAT")
    End Function
End Class
