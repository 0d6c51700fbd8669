' SQL Server stand-in for this project: TDS 7.4 packets, tokens and data types (what Mono's SqlClient sends and reads).
Imports System.IO
Imports System.Numerics
Imports System.Text

Public Class TypeInfo
    Public Type As Byte, MaxLen As Integer, Prec As Byte, Scale As Byte
    Public Collation As Byte()
    ''' <summary>
    ''' Every character column carries this one fixed collation, whereas SQL Server reports the
    ''' column's or the database's own collation.
    ''' </summary>
    Public Shared ReadOnly DefCollation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Sub New(t As Byte, Optional maxLen As Integer = 0, Optional prec As Byte = 0, Optional scale As Byte = 0)
        Type = t : Me.MaxLen = maxLen : Me.Prec = prec : Me.Scale = scale
        If IsChar Then Collation = DefCollation
    End Sub
    ReadOnly Property IsChar As Boolean
        Get
            Return Type = &HA7 OrElse Type = &HAF OrElse Type = &HE7 OrElse Type = &HEF OrElse Type = &H23 OrElse Type = &H63
        End Get
    End Property
    ReadOnly Property IsUShort As Boolean
        Get
            Return Type = &HA5 OrElse Type = &HA7 OrElse Type = &HAD OrElse Type = &HAF OrElse Type = &HE7 OrElse Type = &HEF
        End Get
    End Property
    ReadOnly Property IsLong As Boolean
        Get
            Return Type = &H22 OrElse Type = &H23 OrElse Type = &H63
        End Get
    End Property
    ReadOnly Property IsPlp As Boolean
        Get
            Return (IsUShort AndAlso MaxLen = &HFFFF) OrElse Type = &HF1
        End Get
    End Property
    ReadOnly Property IsUnicode As Boolean
        Get
            Return Type = &HE7 OrElse Type = &HEF OrElse Type = &H63 OrElse Type = &HF1
        End Get
    End Property
    ReadOnly Property IsString As Boolean
        Get
            Return IsChar OrElse Type = &HF1
        End Get
    End Property
    ' SqlClient reads a NOT NULL column of these types in its fixed form (no length byte).
    Private Shared ReadOnly FixedOf As Byte(,) = {{&H26, 1, &H30}, {&H26, 2, &H34}, {&H26, 4, &H38}, {&H26, 8, &H7F}, {&H68, 1, &H32}, {&H6D, 4, &H3B}, {&H6D, 8, &H3E},
        {&H6F, 4, &H3A}, {&H6F, 8, &H3D}, {&H6E, 4, &H7A}, {&H6E, 8, &H3C}}
    Function Fixed(toFixed As Boolean) As TypeInfo
        For i = 0 To FixedOf.GetLength(0) - 1
            If toFixed AndAlso Type = FixedOf(i, 0) AndAlso MaxLen = FixedOf(i, 1) Then Return New TypeInfo(FixedOf(i, 2), MaxLen)
            If Not toFixed AndAlso Type = FixedOf(i, 2) Then Return New TypeInfo(FixedOf(i, 0), FixedOf(i, 1))
        Next
        Return Me
    End Function
    Shared Function FixedLen(t As Byte) As Integer
        Select Case t
            Case &H1F : Return 0
            Case &H30, &H32 : Return 1
            Case &H34 : Return 2
            Case &H38, &H3A, &H3B, &H7A : Return 4
            Case &H3C, &H3D, &H3E, &H7F : Return 8
        End Select
        Return -1
    End Function
End Class

Public Module Tds
    Public ReadOnly Latin As Encoding = GetLatin()
    Public ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Private Function GetLatin() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    Public Function ReadBVarchar(r As BinaryReader) As String
        Return Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
    End Function

    Public Function ReadTypeInfo(r As BinaryReader) As TypeInfo
        Dim ti As New TypeInfo(r.ReadByte())
        Dim f = TypeInfo.FixedLen(ti.Type)
        If f >= 0 Then ti.MaxLen = f : Return ti
        Select Case ti.Type
            Case &H28 : ti.MaxLen = 3
            Case &H29, &H2A, &H2B : ti.Scale = r.ReadByte()
            Case &H6A, &H6C, &H37, &H3F : ti.MaxLen = r.ReadByte() : ti.Prec = r.ReadByte() : ti.Scale = r.ReadByte()
            Case &H22, &H23, &H63, &H62 : ti.MaxLen = r.ReadInt32()
            Case &HF1
                If r.ReadByte() = 1 Then ReadBVarchar(r) : ReadBVarchar(r) : r.ReadBytes(r.ReadUInt16() * 2)
            Case Else
                If ti.IsUShort Then ti.MaxLen = r.ReadUInt16() Else ti.MaxLen = r.ReadByte()
        End Select
        If ti.IsChar Then ti.Collation = r.ReadBytes(5)
        Return ti
    End Function

    Private Function ReadPlp(r As BinaryReader) As Byte()
        Dim total = r.ReadUInt64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Exit Do
            ms.Write(r.ReadBytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    ' Reads one value of the given type (RPC parameter, bulk-load row); DBNull for NULL.
    Public Function ReadValue(r As BinaryReader, ti As TypeInfo, inRow As Boolean) As Object
        Dim t = ti.Type, b As Byte()
        If ti.IsPlp Then
            b = ReadPlp(r)
        ElseIf TypeInfo.FixedLen(t) >= 0 Then
            b = r.ReadBytes(ti.MaxLen)
        ElseIf ti.IsUShort Then
            Dim n = r.ReadUInt16()
            b = If(n = &HFFFF, Nothing, r.ReadBytes(n))
        ElseIf ti.IsLong Then
            If inRow Then
                Dim p = r.ReadByte()
                If p = 0 Then Return DBNull.Value
                r.ReadBytes(p + 8)
            End If
            Dim n = r.ReadInt32()
            b = If(n = -1, Nothing, r.ReadBytes(n))
        ElseIf t = &H62 Then
            ' sql_variant parameters are refused here, unlike SQL Server, which accepts them.
            Throw New NotSupportedException("sql_variant parameters are not supported")
        Else
            Dim n = r.ReadByte()
            b = If(n = 0, Nothing, r.ReadBytes(n))
        End If
        If b Is Nothing OrElse t = &H1F Then Return DBNull.Value
        Return Decode(ti, b)
    End Function

    Private Function Decode(ti As TypeInfo, b As Byte()) As Object
        Select Case ti.Type
            Case &H30, &H34, &H38, &H7F, &H26
                Select Case b.Length
                    Case 1 : Return b(0)
                    Case 2 : Return BitConverter.ToInt16(b, 0)
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H32, &H68 : Return b(0) <> 0
            Case &H3B, &H3E, &H6D : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H3C, &H7A, &H6E
                If b.Length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case &H3A, &H3D, &H6F
                If b.Length = 4 Then Return Base1900.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return Base1900.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10.0 / 3.0))
            Case &H6A, &H6C, &H37, &H3F
                Dim bs = b.Skip(1).Concat(New Byte(15) {}).Take(16).ToArray()
                Return New Decimal(BitConverter.ToInt32(bs, 0), BitConverter.ToInt32(bs, 4), BitConverter.ToInt32(bs, 8), b(0) = 0, ti.Scale)
            Case &H24 : Return New Guid(b)
            Case &H28 : Return DateTime.MinValue.AddDays(Int3(b, 0))
            Case &H29 : Return TimeSpan.FromTicks(TimeTicks(b, b.Length, ti.Scale))
            Case &H2A, &H2B
                Dim tl = b.Length - If(ti.Type = &H2B, 5, 3)
                Dim d = DateTime.MinValue.AddDays(Int3(b, tl)).AddTicks(TimeTicks(b, tl, ti.Scale))
                If ti.Type = &H2B Then d = d.AddMinutes(BitConverter.ToInt16(b, tl + 3))
                Return d
            Case &HA5, &HAD, &H22 : Return b
        End Select
        If ti.IsUnicode Then Return Encoding.Unicode.GetString(b)
        Return Latin.GetString(b)
    End Function

    Private Function Int3(b As Byte(), o As Integer) As Integer
        Return b(o) Or (CInt(b(o + 1)) << 8) Or (CInt(b(o + 2)) << 16)
    End Function

    Private Function TimeTicks(b As Byte(), n As Integer, scale As Integer) As Long
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1 : v = (v << 8) Or b(i) : Next
        For i = scale To 6 : v *= 10 : Next
        Return v
    End Function
End Module

' Builds one server message (a token stream) and sends it as TDS packets.
Public Class TdsWriter
    Private ReadOnly S As Stream
    Public Buf As New MemoryStream()
    Public PacketSize As Integer = 4096
    Private Pending As Byte(), Wrote As Boolean
    Sub New(s As Stream)
        Me.S = s
    End Sub

    Sub B(v As Byte)
        FlushDone(True) : Buf.WriteByte(v)
    End Sub
    Sub Bytes(v As Byte())
        FlushDone(True) : Buf.Write(v, 0, v.Length)
    End Sub
    Sub U16(v As Integer)
        Bytes(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub
    Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub BVar(s As String)
        B(CByte(s.Length)) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UsVar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token with a USHORT length: the body is built separately.
    Sub Token(tok As Byte, body As Byte())
        B(tok) : U16(body.Length) : Bytes(body)
    End Sub

    Shared Function Body(ParamArray parts As Object()) As Byte()
        Dim ms As New MemoryStream()
        For Each p In parts
            If TypeOf p Is Byte Then
                ms.WriteByte(p)
            ElseIf TypeOf p Is String Then
                Dim s As String = p
                Dim u = Encoding.Unicode.GetBytes(s)
                ms.WriteByte(CByte(s.Length)) : ms.Write(u, 0, u.Length)
            Else
                Dim a As Byte() = p
                ms.Write(a, 0, a.Length)
            End If
        Next
        Return ms.ToArray()
    End Function

    Sub EnvChange(type As Byte, newV As Object, oldV As Object)
        Token(&HE3, Body(type, If(TypeOf newV Is Byte(), New Byte() {CByte(newV.Length)}.Concat(CType(newV, Byte())).ToArray(), newV),
                              If(TypeOf oldV Is Byte(), New Byte() {CByte(oldV.Length)}.Concat(CType(oldV, Byte())).ToArray(), oldV)))
    End Sub

    Sub Message(tok As Byte, number As Integer, cls As Byte, text As String)
        Dim ms As New MemoryStream(), w As New BinaryWriter(ms)
        ' The state byte is always 1 here, whereas SQL Server sends the state of the actual error.
        w.Write(number) : w.Write(CByte(1)) : w.Write(cls)
        w.Write(CUShort(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
        ' The server name and procedure name are always empty and the line number is always 1,
        ' whereas SQL Server fills in its server name, the procedure name and the line of the
        ' batch.
        w.Write(CByte(0)) : w.Write(CByte(0)) : w.Write(1)
        Token(tok, ms.ToArray())
    End Sub

    ' DONE/DONEPROC/DONEINPROC; held back so the last one goes out without DONE_MORE.
    Sub Done(tok As Byte, status As Integer, cmd As Integer, count As Long)
        FlushDone(True)
        Pending = {tok}.Concat(BitConverter.GetBytes(CUShort(status))).Concat(BitConverter.GetBytes(CUShort(cmd))).Concat(BitConverter.GetBytes(count)).ToArray()
    End Sub

    Private Sub FlushDone(more As Boolean)
        If Pending Is Nothing Then Return
        If more Then Pending(1) = Pending(1) Or 1 Else Pending(1) = Pending(1) And &HFE
        Buf.Write(Pending, 0, Pending.Length) : Pending = Nothing
    End Sub

    ' Ends the message: the last DONE loses DONE_MORE (or a final DONE is added) and the packets go out.
    Sub Send(Optional type As Byte = 4, Optional finalDone As Boolean = True)
        If Pending Is Nothing AndAlso finalDone Then Done(&HFD, 0, 0, 0)
        FlushDone(False)
        Dim data = Buf.ToArray(), pos = 0, id = 1
        Buf = New MemoryStream()
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            ' Bytes 4 and 5 of each packet header always carry SPID 51 and the window byte is
            ' always 0, whereas SQL Server puts the session's own SPID there.
            Dim h As Byte() = {type, If(last, 1, 0), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, CByte(id And &HFF), 0}
            S.Write(h, 0, 8) : S.Write(data, pos, n)
            pos += n : id += 1
        Loop Until pos >= data.Length
        S.Flush()
    End Sub

    Sub WriteTypeInfo(ti As TypeInfo)
        B(ti.Type)
        If TypeInfo.FixedLen(ti.Type) >= 0 OrElse ti.Type = &H28 Then Return
        Select Case ti.Type
            Case &H29, &H2A, &H2B : B(ti.Scale)
            ' Decimal and numeric columns always declare a 17-byte length whatever their
            ' precision, and each value is written in 17 bytes. SQL Server uses 5, 9, 13 or 17
            ' bytes depending on the precision.
            Case &H6A, &H6C : B(17) : B(ti.Prec) : B(ti.Scale)
            Case &H22, &H23, &H63 : I32(ti.MaxLen)
            Case Else
                If ti.IsUShort Then U16(ti.MaxLen) Else B(CByte(ti.MaxLen))
        End Select
        If ti.IsChar Then Bytes(ti.Collation)
    End Sub

    ' Writes a value in the given (nullable) type; the value is coerced from what MariaDB returned.
    Sub WriteValue(ti As TypeInfo, v As Object)
        Dim isNull = v Is Nothing OrElse IsDBNull(v)
        If TypeInfo.FixedLen(ti.Type) > 0 Then
            Dim start = CInt(Buf.Length)
            If Not isNull Then WriteValue(ti.Fixed(False), v)
            If Buf.Length <= start + 1 Then
                Buf.SetLength(start) : Bytes(New Byte(ti.MaxLen - 1) {})
            Else
                Dim a = Buf.GetBuffer()
                Array.Copy(a, start + 1, a, start, CInt(Buf.Length) - start - 1) : Buf.SetLength(Buf.Length - 1)
            End If
            Return
        End If
        If isNull Then
            If ti.IsPlp Then
                I64(-1)
            ElseIf ti.IsUShort Then
                U16(&HFFFF)
            ElseIf ti.IsLong Then
                I32(-1)
            Else
                B(0)
            End If
            Return
        End If
        Select Case ti.Type
            Case &H26
                Dim l = Convert.ToInt64(v)
                B(CByte(ti.MaxLen)) : Bytes(BitConverter.GetBytes(l).Take(ti.MaxLen).ToArray())
            Case &H68 : B(1) : B(If(ToBool(v), 1, 0))
            Case &H6D
                If ti.MaxLen = 4 Then B(4) : Bytes(BitConverter.GetBytes(Convert.ToSingle(v))) Else B(8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case &H6E
                Dim m = CLng(Decimal.Round(Convert.ToDecimal(v) * 10000D))
                If ti.MaxLen = 4 Then B(4) : I32(CInt(m)) Else B(8) : I32(CInt(m >> 32)) : I32(CInt(m And &HFFFFFFFFL))
            Case &H6F
                Dim d = ToDate(v)
                If d < New DateTime(1753, 1, 1) Then B(0) : Return
                If ti.MaxLen = 4 Then
                    B(4) : U16((d.Date - Base1900).Days) : U16(CInt(d.TimeOfDay.TotalMinutes))
                Else
                    B(8) : I32((d.Date - Base1900).Days) : I32(CInt(Math.Round(d.TimeOfDay.Ticks * 3.0 / 100000.0)))
                End If
            Case &H6A, &H6C
                Dim d = Convert.ToDecimal(v), bits = Decimal.GetBits(d), sc = (bits(3) >> 16) And &HFF
                Dim mag = New BigInteger(bits.Take(3).SelectMany(Function(x) BitConverter.GetBytes(x)).Concat({CByte(0)}).ToArray())
                If sc < ti.Scale Then mag *= BigInteger.Pow(10, ti.Scale - sc)
                If sc > ti.Scale Then mag = BigInteger.Divide(mag + 5 * BigInteger.Pow(10, sc - ti.Scale - 1), BigInteger.Pow(10, sc - ti.Scale))
                B(17) : B(If(d < 0, 0, 1)) : Bytes(mag.ToByteArray().Concat(New Byte(15) {}).Take(16).ToArray())
            Case &H24
                B(16) : Bytes(If(TypeOf v Is Guid, CType(v, Guid), Guid.Parse(v.ToString())).ToByteArray())
            Case &H28
                B(3) : Bytes(BitConverter.GetBytes((ToDate(v).Date - DateTime.MinValue).Days).Take(3).ToArray())
            Case &H29, &H2A
                Dim ticks = If(TypeOf v Is TimeSpan, CType(v, TimeSpan).Ticks, ToDate(v).TimeOfDay.Ticks)
                For i = ti.Scale To 6 : ticks \= 10 : Next
                Dim n = If(ti.Scale <= 2, 3, If(ti.Scale <= 4, 4, 5))
                B(CByte(n + If(ti.Type = &H2A, 3, 0))) : Bytes(BitConverter.GetBytes(ticks).Take(n).ToArray())
                If ti.Type = &H2A Then Bytes(BitConverter.GetBytes((ToDate(v).Date - DateTime.MinValue).Days).Take(3).ToArray())
            Case Else
                Dim data As Byte()
                If TypeOf v Is Byte() AndAlso Not ti.IsString Then
                    data = v
                ElseIf ti.IsUnicode Then
                    data = Encoding.Unicode.GetBytes(ToStr(v))
                ElseIf ti.IsString Then
                    data = Latin.GetBytes(ToStr(v))
                Else
                    data = Encoding.UTF8.GetBytes(ToStr(v))
                End If
                If ti.IsPlp Then
                    I64(data.Length)
                    If data.Length > 0 Then I32(data.Length) : Bytes(data)
                    I32(0)
                ElseIf ti.IsLong Then
                    ' Each text, ntext or image value gets a 16-byte text pointer and an 8-byte
                    ' timestamp that are all zeros, whereas SQL Server sends a real text pointer
                    ' and timestamp for the row.
                    B(16) : Bytes(New Byte(23) {}) : I32(data.Length) : Bytes(data)
                Else
                    U16(data.Length) : Bytes(data)
                End If
        End Select
    End Sub

    Shared Function ToBool(v As Object) As Boolean
        If TypeOf v Is Boolean Then Return v
        If TypeOf v Is String Then Return v <> "0" AndAlso v.ToString().ToLower() <> "false" AndAlso v <> ""
        Return Convert.ToDecimal(v) <> 0
    End Function
    Shared Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return v
        If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).DateTime
        Return DateTime.Parse(v.ToString(), Globalization.CultureInfo.InvariantCulture)
    End Function
    Shared Function ToStr(v As Object) As String
        If TypeOf v Is DateTime Then Return CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff")
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
