' SQL Server stand-in for this project: one client connection (TDS requests) and the MariaDB session behind it.
Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports MySqlConnector

Public Class RpcParam
    Public Name As String, Status As Byte, Type As TypeInfo, Value As Object
End Class

Public Class Session
    Public Shared MySqlServer As String = "Server=127.0.0.1;Port=33306"
    Public Shared DefaultDb As String = "db_ITooth_Prod"
    Private ReadOnly Net As Stream
    Public ReadOnly W As TdsWriter
    Public Db As MySqlConnection
    Public DbName As String = DefaultDb
    Private FmtOnly, Browse As Boolean
    Private Bulk As Stmt
    Private TranId As Long
    Public Current As String

    Sub New(s As Stream)
        Net = s : W = New TdsWriter(s)
    End Sub

    Public Sub Open(user As String, pwd As String, dbname As String)
        Dim cs As New MySqlConnectionStringBuilder(MySqlServer) With {.UserID = user, .Password = pwd, .Database = dbname, .AllowUserVariables = True,
            .ConvertZeroDateTime = True, .SslMode = MySqlSslMode.None, .Pooling = False, .GuidFormat = MySqlGuidFormat.Char36, .DefaultCommandTimeout = 0}
        Db = New MySqlConnection(cs.ConnectionString)
        Db.Open()
        NonQuery("SET SESSION sql_mode = 'MSSQL'", Nothing) : NonQuery("SET SESSION TRANSACTION ISOLATION LEVEL READ COMMITTED", Nothing)
        DbName = dbname
    End Sub

    Public Sub Run()
        Try
            Do
                Dim m = ReadMessage()
                If m Is Nothing Then Exit Do
                Dim p = m.Item3
                If (m.Item2 And &H18) <> 0 AndAlso Db IsNot Nothing Then
                    FmtOnly = False : Browse = False
                    If (m.Item2 And &H10) = 0 Then NonQuery("ROLLBACK", Nothing)
                End If
                Select Case m.Item1
                    Case &H12 : PreLogin() : Continue Do
                    Case &H10 : If Login(p) Then Continue Do Else Exit Do
                    Case 1 : Guard(Sub() RunBatch(Encoding.Unicode.GetString(p, Hdr(p), p.Length - Hdr(p)), NewTr(), &HFD))
                    Case 3 : Guard(Sub() Rpc(p))
                    Case 7 : Guard(Sub() BulkLoad(p))
                    Case 14 : Guard(Sub() Tm(p))
                    Case 6 : W.Buf.SetLength(0) : W.Done(&HFD, &H20, 0, 0)
                    Case Else : Exit Do
                End Select
                W.Send()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session ended: " & ex.ToString())
        Finally
            Db?.Dispose() : Net.Dispose()
        End Try
    End Sub

    Private Sub Guard(a As Action)
        Try
            a()
        Catch ex As Exception
            ErrorOut(ex, &HFD)
        End Try
    End Sub

    Private Shared Function Hdr(p As Byte()) As Integer
        If p.Length >= 4 Then
            Dim n = BitConverter.ToInt32(p, 0)
            If n >= 4 AndAlso n <= p.Length Then Return n
        End If
        Return 0
    End Function

    Private Function ReadFull(b As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim k = Net.Read(b, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function

    Private Function ReadMessage() As Tuple(Of Byte, Byte, Byte())
        Dim ms As New MemoryStream(), h(7) As Byte, type As Byte, st As Byte, first = True
        Do
            If Not ReadFull(h, 8) Then Return Nothing
            If first Then type = h(0) : st = h(1) : first = False
            Dim len = ((CInt(h(2)) << 8) Or h(3)) - 8
            Dim b(len - 1) As Byte
            If Not ReadFull(b, len) Then Return Nothing
            ms.Write(b, 0, len)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return Tuple.Create(type, st, ms.ToArray())
    End Function

    ' ---------- login ----------
    Private Sub PreLogin()
        Dim data As Byte() = {&HB, 0, &HB, &HB8, 0, 0, 2, 0, 0, 0, 0, 0, 0}
        Dim opts = {(0, 0, 6), (1, 6, 1), (2, 7, 1), (3, 8, 4), (4, 12, 1)}
        For Each o In opts
            W.B(CByte(o.Item1)) : W.B(0) : W.B(CByte(26 + o.Item2)) : W.B(0) : W.B(CByte(o.Item3))
        Next
        W.B(&HFF) : W.Bytes(data)
        W.Send(4, False)
    End Sub

    Private Function Login(p As Byte()) As Boolean
        Dim psize = BitConverter.ToInt32(p, 8)
        Dim F = Function(off As Integer) Encoding.Unicode.GetString(p, BitConverter.ToUInt16(p, off), BitConverter.ToUInt16(p, off + 2) * 2)
        Dim user = F(40), db = F(68)
        Dim pw = p.Skip(BitConverter.ToUInt16(p, 44)).Take(BitConverter.ToUInt16(p, 46) * 2).Select(Function(b) CByte((((b Xor &HA5) << 4) And &HF0) Or ((b Xor &HA5) >> 4))).ToArray()
        If db = "" Then db = DefaultDb
        ' Only the MariaDB server checks the credentials. On failure the client gets MariaDB's
        ' reason in the message, whereas SQL Server's login-failed message gives none.
        Try
            Open(user, Encoding.Unicode.GetString(pw), db)
        Catch ex As Exception
            W.Message(&HAA, 18456, 14, "Login failed for user '" & user & "'. " & ex.Message)
            W.Done(&HFD, 2, 0, 0) : W.Send()
            Return False
        End Try
        W.EnvChange(1, db, "master")
        W.Message(&HAB, 5701, 0, "Changed database context to '" & db & "'.")
        W.EnvChange(7, TypeInfo.DefCollation, New Byte() {})
        W.EnvChange(2, "us_english", "")
        W.Token(&HAD, TdsWriter.Body(CByte(1), New Byte() {&H74, 0, 0, 4}, "Microsoft SQL Server", New Byte() {11, 0, &HB, &HB8}))
        W.EnvChange(4, psize.ToString(), "4096")
        W.Done(&HFD, 0, 0, 0) : W.Send()
        W.PacketSize = Math.Max(512, Math.Min(psize, 32767))
        Return True
    End Function

    ' ---------- helpers ----------
    Public Function NewTr() As Translator
        Return New Translator With {.Database = DbName, .Columns = AddressOf Columns, .IsSchema = AddressOf IsSchema, .ProcParams = AddressOf ProcParams}
    End Function

    Private Function Cmd(sql As String, tr As Translator) As MySqlCommand
        Current = sql
        Dim c As New MySqlCommand(sql, Db)
        If tr IsNot Nothing Then
            For Each kv In tr.Values : c.Parameters.AddWithValue(kv.Key, kv.Value) : Next
        End If
        Return c
    End Function

    Private Function NonQuery(sql As String, tr As Translator) As Integer
        Using c = Cmd(sql, tr)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    Private Function Rows(sql As String, ParamArray ps As Object()) As List(Of Object())
        Dim r As New List(Of Object())
        Using c As New MySqlCommand(sql, Db)
            For k = 0 To ps.Length - 1 : c.Parameters.AddWithValue("@a" & k, ps(k)) : Next
            Using rd = c.ExecuteReader()
                While rd.Read()
                    Dim v(rd.FieldCount - 1) As Object
                    rd.GetValues(v) : r.Add(v)
                End While
            End Using
        End Using
        Return r
    End Function

    Public Function Columns(table As String) As List(Of String())
        Return Rows("SHOW COLUMNS FROM " & table).Select(Function(v) New String() {v(0).ToString(), v(1).ToString(), v(5).ToString()}).ToList()
    End Function

    Private Function IsSchema(name As String) As Boolean
        Return Rows("SELECT 1 FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = LOWER(@a0)", name).Count > 0
    End Function

    Private Function ProcParams(schema As String, name As String) As List(Of KeyValuePair(Of String, String))
        Dim r = Rows("SELECT PARAMETER_NAME, PARAMETER_MODE FROM information_schema.PARAMETERS WHERE SPECIFIC_SCHEMA = LOWER(@a0) AND LOWER(SPECIFIC_NAME) = LOWER(@a1) " &
                     "AND ROUTINE_TYPE = 'PROCEDURE' ORDER BY ORDINAL_POSITION", If(schema, DbName), name)
        If r.Count = 0 Then Return Nothing
        Return r.Select(Function(v) New KeyValuePair(Of String, String)(v(0).ToString(), v(1).ToString())).ToList()
    End Function

    Private Sub ErrorOut(ex As Exception, tok As Byte)
        ' Errors carry MariaDB's error numbers, or 50000 for other exceptions, always at severity
        ' 16. Clients that test for SQL Server error numbers will not see those numbers.
        Dim num = If(TypeOf ex Is MySqlException, CType(ex, MySqlException).Number, 50000)
        Console.Error.WriteLine("error " & num & ": " & ex.Message & vbLf & "  in: " & If(Current, ""))
        W.Message(&HAA, num, 16, ex.Message)
        W.Done(tok, 2, 0, 0)
    End Sub

    ' ---------- batches ----------
    Public Function RunBatch(sql As String, tr As Translator, tok As Byte) As Boolean
        Current = sql
        Try
            ' The first failing statement abandons the rest of the batch, whereas SQL Server goes
            ' on with the next statement after most statement-level errors.
            For Each st In tr.Translate(sql)
                If Not Exec(st, tr, tok) Then Exit For
            Next
            Return True
        Catch ex As Exception
            ErrorOut(ex, tok)
            Return False
        End Try
    End Function

    Private Function Exec(st As Stmt, tr As Translator, tok As Byte) As Boolean
        Select Case st.Kind
            Case SK.SetOpt
                If st.Name = "FMTONLY" Then FmtOnly = st.Value = "ON" Else Browse = st.Value = "ON"
            Case SK.Sql
                If FmtOnly AndAlso st.Cmd <> &HC1 Then Return True
                Query(st.Sql, tr, tok, st.Cmd)
            Case SK.Exec : RunProc(st, tr, True)
            Case SK.UseDb
                Db.ChangeDatabase(st.Name)
                W.EnvChange(1, st.Name, DbName) : DbName = st.Name : tr.Database = st.Name
            Case SK.Collations
                Dim p = tr.Parts(Translator.Lex(st.Value))
                Using c = Cmd("SELECT CAST(ORDINAL_POSITION AS SIGNED) AS colid, COLUMN_NAME AS name, CAST(NULL AS BINARY(5)) AS tds_collation, CAST(NULL AS CHAR(128)) AS collation_name " &
                              "FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = LOWER(@a0) AND TABLE_NAME = LOWER(@a1) ORDER BY ORDINAL_POSITION", Nothing)
                    c.Parameters.AddWithValue("@a0", If(p.Count > 1, p(p.Count - 2), DbName)) : c.Parameters.AddWithValue("@a1", p.Last)
                    Using rd = c.ExecuteReader() : SendRows(rd, tok) : End Using
                End Using
            Case SK.InsertBulk : Bulk = st
            Case SK.BulkFile : LoadFile(st, tok)
            Case SK.Ret : Return False
            Case SK.Cond
                Dim yes As Boolean
                Using c = Cmd(st.Sql, tr) : yes = Convert.ToInt32(c.ExecuteScalar()) = 1 : End Using
                For Each s In If(yes, st.Thens, st.Elses)
                    If Not Exec(s, tr, tok) Then Return False
                Next
        End Select
        Return True
    End Function

    Private Sub Query(sql As String, tr As Translator, tok As Byte, cmdCode As Integer)
        Using c = Cmd(sql, tr)
            Using rd = c.ExecuteReader()
                Dim any = False
                Do
                    If rd.FieldCount > 0 Then SendRows(rd, tok) : any = True
                Loop While rd.NextResult()
                If any Then Return
                If cmdCode = &HC3 OrElse cmdCode = &HC4 OrElse cmdCode = &HC5 Then W.Done(tok, &H10, cmdCode, rd.RecordsAffected) Else W.Done(tok, 0, cmdCode, 0)
            End Using
        End Using
    End Sub

    ' COLMETADATA (+ TABNAME/COLINFO in browse mode) and the rows of one result set.
    Private Sub SendRows(rd As MySqlDataReader, tok As Byte)
        Dim cols = rd.GetColumnSchema(), n = cols.Count, tis(n - 1) As TypeInfo
        W.B(&H81) : W.U16(n)
        For i = 0 To n - 1
            Dim c = cols(i)
            Dim fl = If(c.AllowDBNull.GetValueOrDefault(True), 1, 0)
            tis(i) = ColType(c).Fixed(fl = 0)
            If c.IsAutoIncrement.GetValueOrDefault() Then fl = fl Or &H10 Else If Not String.IsNullOrEmpty(c.BaseTableName) Then fl = fl Or 8
            W.I32(0) : W.U16(fl) : W.WriteTypeInfo(tis(i)) : W.BVar(c.ColumnName)
        Next
        If Browse Then BrowseInfo(cols)
        Dim count = 0L, vals(n - 1) As Object
        If Not FmtOnly Then
            While rd.Read()
                For i = 0 To n - 1 : vals(i) = rd.GetValue(i) : Next
                Dim rowStart = W.Buf.Length
                Try
                    W.B(&HD1)
                    For i = 0 To n - 1 : W.WriteValue(tis(i), vals(i)) : Next
                Catch
                    W.Buf.SetLength(rowStart) : Throw
                End Try
                count += 1
            End While
        End If
        W.Done(tok, &H10, &HC1, count)
    End Sub

    Private Shared Function ColType(c As DbColumn) As TypeInfo
        Dim t = c.DataType, size = If(c.ColumnSize, 0)
        If t Is GetType(Boolean) Then Return New TypeInfo(&H68, 1)
        If t Is GetType(Byte) Then Return New TypeInfo(&H26, 1)
        If t Is GetType(SByte) OrElse t Is GetType(Short) Then Return New TypeInfo(&H26, 2)
        If t Is GetType(UShort) OrElse t Is GetType(Integer) Then Return New TypeInfo(&H26, 4)
        If t Is GetType(UInteger) OrElse t Is GetType(Long) OrElse t Is GetType(ULong) Then Return New TypeInfo(&H26, 8)
        If t Is GetType(Decimal) Then
            Dim p = CByte(Math.Min(38, Math.Max(1, If(c.NumericPrecision, 18))))
            Return New TypeInfo(&H6A, 17, p, CByte(Math.Min(Math.Min(28, p), If(c.NumericScale, 0))))
        End If
        If t Is GetType(Single) Then Return New TypeInfo(&H6D, 4)
        If t Is GetType(Double) Then Return New TypeInfo(&H6D, 8)
        If t Is GetType(DateTime) Then Return New TypeInfo(&H6F, 8)
        If t Is GetType(TimeSpan) Then Return New TypeInfo(&H29, 0, 0, 7)
        If t Is GetType(Guid) Then Return New TypeInfo(&H24, 16)
        If t Is GetType(Byte()) Then Return New TypeInfo(&HA5, If(size > 0 AndAlso size <= 8000, size, &HFFFF))
        Return New TypeInfo(&HE7, If(size > 0 AndAlso size <= 4000, size * 2, &HFFFF))
    End Function

    Private Sub BrowseInfo(cols As IReadOnlyList(Of DbColumn))
        Dim tabs As New List(Of String)
        Dim tb As New MemoryStream(), ci As New MemoryStream()
        For i = 0 To cols.Count - 1
            Dim c = cols(i), tn = 0, st = 4
            If Not String.IsNullOrEmpty(c.BaseTableName) Then
                Dim sch = If(String.Equals(c.BaseSchemaName, DbName, StringComparison.OrdinalIgnoreCase) OrElse String.IsNullOrEmpty(c.BaseSchemaName), "dbo", c.BaseSchemaName)
                Dim key = sch & "." & c.BaseTableName
                If Not tabs.Contains(key) Then
                    tabs.Add(key)
                    tb.WriteByte(2)
                    For Each part In {sch, c.BaseTableName}
                        tb.Write(BitConverter.GetBytes(CUShort(part.Length)), 0, 2) : tb.Write(Encoding.Unicode.GetBytes(part))
                    Next
                End If
                tn = tabs.IndexOf(key) + 1
                st = If(c.IsKey.GetValueOrDefault(), 8, 0)
                If c.BaseColumnName <> c.ColumnName Then st = st Or &H20
            End If
            ci.WriteByte(CByte(i + 1)) : ci.WriteByte(CByte(tn)) : ci.WriteByte(CByte(st))
            If (st And &H20) <> 0 Then ci.WriteByte(CByte(c.BaseColumnName.Length)) : ci.Write(Encoding.Unicode.GetBytes(c.BaseColumnName))
        Next
        W.Token(&HA4, tb.ToArray())
        W.Token(&HA5, ci.ToArray())
    End Sub

    ' ---------- procedures and RPC ----------
    ' Runs a CALL; result sets go out with DONEINPROC. Returns the return status and the OUTPUT values.
    Private Function RunProc(st As Stmt, tr As Translator, inBatch As Boolean) As Tuple(Of Integer, List(Of Object))
        Dim plan = tr.BuildCall(st)
        For Each s In plan.Pre : NonQuery(s, tr) : Next
        Using c = Cmd(plan.CallSql, tr)
            Using rd = c.ExecuteReader()
                Dim any = False
                Do
                    If rd.FieldCount > 0 Then SendRows(rd, &HFF) : any = True
                Loop While rd.NextResult()
                If Not any AndAlso rd.RecordsAffected >= 0 Then W.Done(&HFF, &H10, &HC5, rd.RecordsAffected)
            End Using
        End Using
        For Each s In plan.Post : NonQuery(s, tr) : Next
        Dim v = Rows("SELECT @__rc" & String.Concat(plan.Reads.Select(Function(x) ", " & x.Value)))(0)
        Dim status = If(IsDBNull(v(0)), 0, Convert.ToInt32(v(0)))
        If inBatch Then W.B(&H79) : W.I32(status) : W.Done(&HFE, 0, &HE0, 0)
        Return Tuple.Create(status, v.Skip(1).ToList())
    End Function

    Private Sub Rpc(p As Byte())
        Dim r As New BinaryReader(New MemoryStream(p)), len = p.Length
        r.BaseStream.Position = Hdr(p)
        Do
            Dim nl = r.ReadUInt16(), name As String
            If nl = &HFFFF Then
                Dim id = r.ReadUInt16() : name = If(id = 10, "sp_executesql", "#" & id)
            Else
                name = Encoding.Unicode.GetString(r.ReadBytes(nl * 2))
            End If
            r.ReadUInt16()
            Dim ps As New List(Of RpcParam)
            While r.BaseStream.Position < len AndAlso p(r.BaseStream.Position) <> &HFF AndAlso p(r.BaseStream.Position) <> &H80
                Dim rp As New RpcParam With {.Name = ReadBVarchar(r), .Status = r.ReadByte()}
                rp.Type = ReadTypeInfo(r) : rp.Value = ReadValue(r, rp.Type, False)
                ps.Add(rp)
            End While
            Dim more = r.BaseStream.Position < len
            If more Then r.ReadByte()
            RunRpc(name, ps)
        Loop While r.BaseStream.Position < len
    End Sub

    Private Sub RunRpc(name As String, ps As List(Of RpcParam))
        Dim tr = NewTr(), status = 0, outs As New List(Of Tuple(Of Integer, RpcParam, Object)), err = 0
        Try
            Dim parts = tr.Parts(Translator.Lex(name))
            Dim isSql = String.Equals(parts.Last, "sp_executesql", StringComparison.OrdinalIgnoreCase)
            Dim actual = If(isSql, ps.Skip(2), ps).ToList(), outVars As New List(Of String)
            For k = 0 To actual.Count - 1
                Dim prm = actual(k), pn = "@p" & k
                tr.Values(pn) = prm.Value
                If prm.Type.IsString Then tr.StringParams.Add(prm.Name)
                If isSql AndAlso (prm.Status And 1) <> 0 Then
                    tr.Params(prm.Name) = "@__o" & k : outVars.Add("@__o" & k)
                    NonQuery("SET @__o" & k & " = " & pn, tr)
                Else
                    tr.Params(prm.Name) = pn
                End If
            Next
            If isSql Then
                If ps.Count = 0 Then Throw New Exception("Procedure expects parameter '@statement'.")
                If RunBatch(ps(0).Value.ToString(), tr, &HFF) Then
                    If outVars.Count > 0 Then
                        Dim v = Rows("SELECT " & String.Join(", ", outVars))(0), j = 0
                        For k = 0 To actual.Count - 1
                            If (actual(k).Status And 1) <> 0 Then outs.Add(Tuple.Create(k + 2, actual(k), v(j))) : j += 1
                        Next
                    End If
                Else
                    err = 2
                End If
            ElseIf name.StartsWith("#") Then
                ' Procedure ids other than the one mapped to sp_executesql, such as sp_prepexec's,
                ' are refused, though SQL Server serves them.
                Throw New Exception("RPC procedure id " & name & " is not supported.")
            Else
                Dim st As New Stmt With {.Kind = SK.Exec, .Name = parts.Last, .Schema = If(parts.Count > 1, parts(parts.Count - 2), Nothing), .Flag = True}
                For k = 0 To actual.Count - 1
                    st.Args.Add(New ExecArg With {.Name = If(actual(k).Name = "", Nothing, actual(k).Name), .Sql = "@p" & k, .IsOut = (actual(k).Status And 1) <> 0})
                Next
                Current = name
                Dim res = RunProc(st, tr, False)
                status = res.Item1
                Dim j = 0
                For k = 0 To actual.Count - 1
                    If (actual(k).Status And 1) <> 0 Then outs.Add(Tuple.Create(k, actual(k), res.Item2(j))) : j += 1
                Next
            End If
        Catch ex As Exception
            ErrorOut(ex, &HFF) : err = 2
        End Try
        W.B(&H79) : W.I32(status)
        For Each o In outs
            W.B(&HAC) : W.U16(o.Item1) : W.BVar(o.Item2.Name) : W.B(1) : W.I32(0) : W.U16(1)
            W.WriteTypeInfo(o.Item2.Type) : W.WriteValue(o.Item2.Type, o.Item3)
        Next
        W.Done(&HFE, err, &HE0, 0)
    End Sub

    ' ---------- transactions, bulk load ----------
    Private Sub Tm(p As Byte())
        Dim r As New BinaryReader(New MemoryStream(p))
        r.BaseStream.Position = Hdr(p)
        Select Case r.ReadUInt16()
            Case 5
                Dim iso = r.ReadByte()
                If iso > 0 Then NonQuery("SET TRANSACTION ISOLATION LEVEL " & {"", "READ UNCOMMITTED", "READ COMMITTED", "REPEATABLE READ", "SERIALIZABLE", "REPEATABLE READ"}(iso), Nothing)
                ' MariaDB's START TRANSACTION commits any transaction already open. A second begin
                ' therefore ends the first instead of nesting inside it, as BEGIN TRANSACTION does
                ' in SQL Server.
                NonQuery("START TRANSACTION", Nothing)
                TranId += 1
                W.EnvChange(8, BitConverter.GetBytes(TranId), New Byte() {})
            Case 7
                NonQuery("COMMIT", Nothing) : W.EnvChange(9, New Byte() {}, BitConverter.GetBytes(TranId))
            Case 8
                NonQuery("ROLLBACK", Nothing) : W.EnvChange(10, New Byte() {}, BitConverter.GetBytes(TranId))
            ' Save-point and other transaction manager requests raise an error here, though SQL
            ' Server serves them.
            Case Else
                Throw New Exception("This transaction manager request is not supported.")
        End Select
        W.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub BulkLoad(p As Byte())
        If Bulk Is Nothing Then Throw New Exception("Bulk load data arrived without INSERT BULK.")
        Dim r As New BinaryReader(New MemoryStream(p)), tis As New List(Of TypeInfo), names As New List(Of String), data As New List(Of Object())
        Do While r.BaseStream.Position < p.Length
            Select Case r.ReadByte()
                Case &H81
                    Dim n = r.ReadUInt16()
                    For i = 1 To n
                        r.ReadUInt32() : r.ReadUInt16()
                        Dim ti = ReadTypeInfo(r)
                        If ti.IsLong Then
                            For k = 1 To r.ReadByte() : r.ReadBytes(r.ReadUInt16() * 2) : Next
                        End If
                        tis.Add(ti) : names.Add(ReadBVarchar(r))
                    Next
                Case &HD1
                    data.Add(tis.Select(Function(ti) ReadValue(r, ti, True)).ToArray())
                Case Else
                    Exit Do
            End Select
        Loop
        Dim st = Bulk : Bulk = Nothing
        InsertRows(st.Name, names, data, st.Flag)
        W.Done(&HFD, &H10, &HC3, data.Count)
    End Sub

    Private Sub InsertRows(table As String, names As List(Of String), data As List(Of Object()), keepIdentity As Boolean)
        Dim idents = Columns(table).Where(Function(c) c(2).Contains("auto_increment")).Select(Function(c) c(0)).ToList()
        Dim keep = Enumerable.Range(0, names.Count).Where(Function(i) keepIdentity OrElse Not idents.Contains(names(i), StringComparer.OrdinalIgnoreCase)).ToList()
        If keep.Count = 0 OrElse data.Count = 0 Then Return
        Dim head = "INSERT INTO " & table & " (" & String.Join(", ", keep.Select(Function(i) Translator.Q(names(i)))) & ") VALUES "
        Dim per = Math.Max(1, 1000 \ keep.Count)
        For s = 0 To data.Count - 1 Step per
            Dim tr As New Translator(), rowsSql As New List(Of String)
            For Each row In data.Skip(s).Take(per)
                Dim cells As New List(Of String)
                For Each i In keep
                    Dim pn = "@b" & tr.Values.Count
                    tr.Values(pn) = If(i < row.Length, row(i), DBNull.Value) : cells.Add(pn)
                Next
                rowsSql.Add("(" & String.Join(", ", cells) & ")")
            Next
            NonQuery(head & String.Join(", ", rowsSql), tr)
        Next
    End Sub

    ' BULK INSERT of a text file: fields map to the table's columns in order; the identity field is skipped unless KEEPIDENTITY.
    Private Sub LoadFile(st As Stmt, tok As Byte)
        Dim path = st.Value.Replace("\"c, "/"c)
        If Not File.Exists(path) Then Throw New Exception("Cannot bulk load. The file """ & st.Value & """ does not exist.")
        Dim Unesc = Function(s As String) s.Replace("\t", vbTab).Replace("\r", vbCr).Replace("\n", vbLf).Replace("\0", vbNullChar)
        Dim ft = Unesc(If(st.Opts.GetValueOrDefault("FIELDTERMINATOR"), "\t")), rt = Unesc(If(st.Opts.GetValueOrDefault("ROWTERMINATOR"), "\n"))
        Dim firstRow = CInt(If(st.Opts.GetValueOrDefault("FIRSTROW"), "1"))
        Dim cols = Columns(st.Name).Select(Function(c) c(0)).ToList()
        Dim data As New List(Of Object())
        For Each line In File.ReadAllText(path).Split(rt).Skip(firstRow - 1)
            Dim l = If(rt = vbLf, line.TrimEnd(vbCr), line)
            If l = "" Then Continue For
            ' Empty fields always become NULL, and KEEPNULLS is never read. SQL Server instead
            ' puts a column's default into an empty field unless KEEPNULLS is given.
            data.Add(l.Split(ft).Select(Function(x) If(x = "", DBNull.Value, CObj(x))).ToArray())
        Next
        InsertRows(st.Name, cols, data, st.Opts.ContainsKey("KEEPIDENTITY"))
        W.Done(tok, &H10, &HC3, data.Count)
    End Sub
End Class
