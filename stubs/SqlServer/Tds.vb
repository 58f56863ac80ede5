' Stand-in for Microsoft SQL Server for MIBENIA's tests and runs.
' The TDS 7.4 protocol (no encryption) for one client connection.
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text

Public Class TdsConn
    Implements ISink

    Private Const PacketSize As Integer = 4096
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    Private ReadOnly Sock As NetworkStream
    Private ReadOnly E As Engine
    Private Out As New MemoryStream

    Sub New(client As TcpClient, engine As Engine)
        Sock = client.GetStream()
        E = engine
    End Sub

    ' ---------------- packets ----------------

    Private Function ReadFully(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = Sock.Read(b, got, n - got)
            If k <= 0 Then Throw New EndOfStreamException()
            got += k
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadFully(8)
            type = h(0)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            ms.Write(ReadFully(len - 8), 0, len - 8)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Send(type As Byte)
        Dim data = Out.ToArray()
        Out = New MemoryStream
        Dim pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim h As Byte() = {type, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, id, 0}
            Sock.Write(h, 0, 8)
            Sock.Write(data, pos, n)
            pos += n : id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
        Sock.Flush()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg = ReadMessage(type)
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : Login()
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    ' Attention is only read after the previous request has fully run, so nothing
                    ' is cancelled; SQL Server stops the running request.
                    Case &H6
                        Done(&HFD, &H20, 0, 0)
                        Send(4)
                    Case Else
                        Fail(New SqlErr("Unsupported TDS packet type " & type))
                        Send(4)
                End Select
            Loop
        Catch ex As EndOfStreamException
        Catch ex As IOException
        Finally
            Sock.Dispose()
        End Try
    End Sub

    ' ---------------- writing tokens ----------------

    Private Sub B(v As Integer)
        Out.WriteByte(CByte(v And &HFF))
    End Sub
    Private Sub W(bytes As Byte())
        Out.Write(bytes, 0, bytes.Length)
    End Sub
    Private Sub U16(v As Integer)
        W(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub
    Private Sub I32(v As Integer)
        W(BitConverter.GetBytes(v))
    End Sub
    Private Sub I64(v As Long)
        W(BitConverter.GetBytes(v))
    End Sub
    Private Sub BVarChar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(s.Length) : W(Encoding.Unicode.GetBytes(s))
    End Sub
    Private Sub USVarChar(s As String)
        U16(s.Length) : W(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Private Sub EnvChange(type As Integer, newV As String, oldV As String)
        Dim body As New MemoryStream
        body.WriteByte(CByte(type))
        body.WriteByte(CByte(newV.Length)) : body.Write(Encoding.Unicode.GetBytes(newV))
        body.WriteByte(CByte(oldV.Length)) : body.Write(Encoding.Unicode.GetBytes(oldV))
        B(&HE3) : U16(CInt(body.Length)) : W(body.ToArray())
    End Sub

    Private Sub EnvChangeBin(type As Integer, newV As Byte(), oldV As Byte())
        B(&HE3) : U16(3 + newV.Length + oldV.Length) : B(type)
        B(newV.Length) : W(newV) : B(oldV.Length) : W(oldV)
    End Sub

    Private Sub Message(token As Integer, number As Integer, cls As Integer, text As String)
        Dim body As New MemoryStream
        Dim save = Out
        Out = body
        ' State and line number are always 1 here, whereas SQL Server reports the real error state
        ' and the line in the batch.
        I32(number) : B(1) : B(cls) : USVarChar(text) : BVarChar("MIBENIA") : BVarChar("") : I32(1)
        Out = save
        B(token) : U16(CInt(body.Length)) : W(body.ToArray())
    End Sub

    Private Sub Fail(ex As Exception)
        Dim se = TryCast(ex, SqlErr)
        If se Is Nothing Then Console.Error.WriteLine(ex.ToString())
        Message(&HAA, If(se Is Nothing, 50000, se.Number), 16, ex.Message)
    End Sub

    ' ---------------- login ----------------

    Private Sub Prelogin()
        ' Sends the same option values whatever the client asked for and never reads its prelogin
        ' message, while SQL Server negotiates encryption and other options from it.
        Dim opts = {(0, New Byte() {15, 0, 7, &HD0, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (3, New Byte() {0, 0, 0, 0}), (4, New Byte() {0})}
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            B(o.Item1) : B(offset >> 8) : B(offset And &HFF) : B(0) : B(o.Item2.Length)
            offset += o.Item2.Length
        Next
        B(&HFF)
        For Each o In opts
            W(o.Item2)
        Next
        Send(4)
    End Sub

    Private Sub Login()
        ' Login accepts any user and password without reading the login packet, unlike SQL Server,
        ' which checks credentials and fails with error 18456, and it always switches to MIBENIA
        ' whatever database the client named.
        EnvChange(1, "MIBENIA", "master")
        EnvChangeBin(7, Collation, Array.Empty(Of Byte)())
        EnvChange(2, "us_english", "")
        ' Always grants 4096-byte packets and ignores the size the client requested; SQL Server
        ' agrees to the client's size within its limits.
        EnvChange(4, PacketSize.ToString(), PacketSize.ToString())
        Dim body As New MemoryStream
        Dim save = Out
        Out = body
        B(1) : W({&H74, 0, 0, 4}) : BVarChar("Microsoft SQL Server") : W({15, 0, 7, &HD0})
        Out = save
        B(&HAD) : U16(CInt(body.Length)) : W(body.ToArray())
        Done(&HFD, 0, 0, 0)
        Send(4)
    End Sub

    ' ---------------- requests ----------------

    Private InRpc As Boolean

    Private Sub Batch(msg As Byte())
        Dim skip = BitConverter.ToInt32(msg, 0)
        If skip < 4 OrElse skip > msg.Length Then skip = 0
        Dim sql = Encoding.Unicode.GetString(msg, skip, msg.Length - skip)
        InRpc = False
        Dim failed = False
        ' One engine lock serialises requests from every connection, whereas SQL Server runs
        ' sessions concurrently.
        SyncLock E.Lock
            E.Sink = Me
            Try
                E.ExecBatch(sql, Nothing)
            Catch ex As Exception
                ' Any exception ends the whole batch here; SQL Server goes on past many
                ' statement-level errors, such as a constraint violation, unless XACT_ABORT is on.
                Fail(ex) : failed = True
            End Try
        End SyncLock
        Done(&HFD, If(failed, 2, 0), 0, 0)
        Send(4)
    End Sub

    Private Class RpcParam
        Public Name As String
        Public Value As Object
        Public T As TType
        Public IsOut As Boolean
    End Class

    Private Sub Rpc(msg As Byte())
        Dim r As New BinaryReader(New MemoryStream(msg), Encoding.Unicode)
        Dim skip = r.ReadInt32()
        r.BaseStream.Position = skip
        While r.BaseStream.Position < msg.Length
            Dim name As String
            Dim nl = r.ReadUInt16()
            If nl = &HFFFF Then
                Dim id = r.ReadUInt16()
                ' Only special proc ID 10 is recognised; SQL Server also serves the other IDs,
                ' such as sp_prepare and sp_execute.
                name = If(id = 10, "sp_executesql", "procid " & id)
            Else
                name = Encoding.Unicode.GetString(r.ReadBytes(nl * 2))
            End If
            r.ReadUInt16()
            Dim ps As New List(Of RpcParam)
            Dim err As Exception = Nothing
            Try
                While r.BaseStream.Position < msg.Length
                    Dim nb = r.ReadByte()
                    If nb = &H80 OrElse nb = &HFF OrElse nb = &HFE Then Exit While
                    Dim p As New RpcParam With {.Name = Encoding.Unicode.GetString(r.ReadBytes(nb * 2))}
                    p.IsOut = (r.ReadByte() And 1) <> 0
                    p.Value = ReadValue(r, p.T)
                    ps.Add(p)
                End While
            Catch ex As Exception
                err = ex
            End Try
            ExecRpc(name, ps, err)
        End While
        Send(4)
    End Sub

    Private Sub ExecRpc(name As String, ps As List(Of RpcParam), err As Exception)
        InRpc = True
        Dim rc = 0
        Dim outs As New List(Of (String, Object, TType))
        SyncLock E.Lock
            E.Sink = Me
            Try
                If err IsNot Nothing Then Throw err
                Dim plain = name.Replace("[", "").Replace("]", "")
                If plain.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse plain.EndsWith(".sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    Dim f As New Frame With {.InProc = True}
                    For Each p In ps.Skip(2)
                        f.Vars(p.Name) = New Var(p.T, p.Value)
                    Next
                    E.ExecBatch(Fn.ToText(ps(0).Value), f)
                    For Each p In ps.Skip(2).Where(Function(x) x.IsOut)
                        outs.Add((p.Name, f.Vars(p.Name).V, p.T))
                    Next
                Else
                    Dim parts = plain.Split("."c)
                    Dim k = E.Key(If(parts.Length > 1, parts(parts.Length - 2), Nothing), parts.Last())
                    Dim args = ps.Select(Function(p) New Arg With {.Name = If(p.Name = "", Nothing, p.Name), .Value = p.Value, .T = p.T, .IsOut = p.IsOut}).ToList()
                    rc = E.CallProc(k, args, Nothing)
                    For Each a In args.Where(Function(x) x.IsOut)
                        outs.Add((a.Name, a.OutValue, If(a.OutType, a.T)))
                    Next
                End If
            Catch ex As Exception
                Fail(ex)
                Done(&HFE, 2, 0, 0)
                Return
            End Try
        End SyncLock
        B(&H79) : I32(rc)
        For i = 0 To outs.Count - 1
            B(&HAC) : U16(i) : BVarChar(outs(i).Item1) : B(1) : I32(0) : U16(1)
            Dim kind = WireKind(outs(i).Item3, New List(Of Object()) From {New Object() {outs(i).Item2}}, 0)
            TypeInfo(kind)
            Value(kind, outs(i).Item2, outs(i).Item3)
        Next
        Done(&HFE, 0, 0, 0)
    End Sub

    ' ---------------- reading parameter values ----------------

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        Dim total = r.ReadUInt64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.ReadUInt32()
            If n = 0 Then Exit Do
            ms.Write(r.ReadBytes(CInt(n)))
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function ReadValue(r As BinaryReader, ByRef t As TType) As Object
        Dim tok = r.ReadByte()
        Select Case tok
            Case &H26
                Dim ml = r.ReadByte() : Dim l = r.ReadByte()
                t = New TType(If(ml = 1, "tinyint", If(ml = 2, "smallint", If(ml = 4, "int", "bigint"))))
                Select Case l
                    Case 0 : Return Nothing
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return CLng(r.ReadInt32())
                    Case Else : Return r.ReadInt64()
                End Select
            Case &H68
                r.ReadByte() : t = New TType("bit")
                Return If(r.ReadByte() = 0, Nothing, CObj(CLng(r.ReadByte())))
            Case &H6A, &H6C
                r.ReadByte()
                Dim prec = r.ReadByte(), scale = r.ReadByte()
                t = New TType("decimal", 0, prec, scale)
                Dim l = r.ReadByte()
                If l = 0 Then Return Nothing
                Dim sign = r.ReadByte()
                Dim mag = New BigInteger(r.ReadBytes(l - 1).Concat(New Byte() {0}).ToArray())
                ' Decimal parameters become Double, so digits beyond its precision are lost; SQL
                ' Server keeps the exact decimal value.
                Dim d = CDbl(mag) / Math.Pow(10, scale)
                Return If(sign = 0, -d, d)
            Case &H6D
                r.ReadByte() : t = New TType("float")
                Dim l = r.ReadByte()
                Return If(l = 0, Nothing, If(l = 4, CObj(CDbl(r.ReadSingle())), CObj(r.ReadDouble())))
            Case &H6F
                r.ReadByte() : t = New TType("datetime")
                Dim l = r.ReadByte()
                If l = 0 Then Return Nothing
                Return DateTime8(r)
            Case &HE7, &HEF, &HA7, &HAF
                ' The collation bytes are skipped and varchar text is always decoded as code page
                ' 1252, whereas SQL Server uses the collation that was sent.
                Dim ml = r.ReadUInt16() : r.ReadBytes(5)
                Dim uni = tok = &HE7 OrElse tok = &HEF
                t = New TType(If(uni, "nvarchar", "varchar"), If(ml = &HFFFF, -1, If(uni, ml \ 2, ml)))
                Dim bytes As Byte()
                If ml = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim l = r.ReadUInt16()
                    bytes = If(l = &HFFFF, Nothing, r.ReadBytes(l))
                End If
                If bytes Is Nothing Then Return Nothing
                Return If(uni, Encoding.Unicode.GetString(bytes), Ansi.GetString(bytes))
        End Select
        ' Types such as uniqueidentifier, varbinary, date and datetime2 are rejected here, though
        ' SQL Server accepts them as parameters.
        Throw New SqlErr($"Parameter type 0x{tok:X2} is not supported by this server.")
    End Function

    Private Shared Function DateTime8(r As BinaryReader) As String
        Dim days = r.ReadInt32(), ticks = r.ReadUInt32()
        Return Fn.FmtDate(New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0)))
    End Function

    ' ---------------- results ----------------

    Private Enum Wire
        Int1
        Int2
        Int4
        Int8
        Bit
        Dec
        Flt
        Real
        DT
        NStr
        NMax
        Bin
        BinMax
    End Enum

    ''' <summary>Chooses the type sent for column i: from its T-SQL type, else from its values.</summary>
    Private Function WireKind(t As TType, rows As List(Of Object()), i As Integer) As (Wire, Integer, Integer)
        Dim maxLen = rows.Select(Function(r) If(r(i) Is Nothing, 0, If(TypeOf r(i) Is Byte(), CType(r(i), Byte()).Length, Fn.ToText(r(i), t).Length))).DefaultIfEmpty(0).Max()
        If t Is Nothing Then
            Dim vals = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing).ToList()
            If vals.Count > 0 AndAlso vals.All(Function(v) TypeOf v Is Long) Then
                Return (If(vals.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), Wire.Int4, Wire.Int8), 0, 0)
            End If
            If vals.Count > 0 AndAlso vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then
                Dim sc = vals.Select(Function(v) Fn.ToText(v)).Select(Function(s) If(s.Contains("."), s.Length - s.IndexOf("."c) - 1, 0)).Max()
                Return (Wire.Dec, 38, Math.Min(sc, 10))
            End If
            If vals.Count > 0 AndAlso vals.All(Function(v) TypeOf v Is Byte()) Then Return (If(maxLen > 8000, Wire.BinMax, Wire.Bin), 0, 0)
            If vals.Count = 0 Then Return (Wire.Int4, 0, 0)
            Return (If(maxLen > 4000, Wire.NMax, Wire.NStr), 0, 0)
        End If
        Select Case t.Name
            Case "tinyint" : Return (Wire.Int1, 0, 0)
            Case "smallint" : Return (Wire.Int2, 0, 0)
            Case "int" : Return (Wire.Int4, 0, 0)
            Case "bigint" : Return (Wire.Int8, 0, 0)
            Case "bit" : Return (Wire.Bit, 0, 0)
            Case "decimal" : Return (Wire.Dec, Math.Max(1, Math.Min(38, t.Prec)), t.Scale)
            ' Money is sent as decimal(19,4), not as the money type SQL Server would return.
            Case "money" : Return (Wire.Dec, 19, 4)
            Case "smallmoney" : Return (Wire.Dec, 10, 4)
            Case "float" : Return (Wire.Flt, 0, 0)
            Case "real" : Return (Wire.Real, 0, 0)
            ' Every date and time type is sent as datetime, so date, datetime2 and datetimeoffset
            ' lose their own wire types, range and precision.
            Case "datetime", "datetime2", "smalldatetime", "date", "datetimeoffset" : Return (Wire.DT, 0, 0)
        End Select
        If t.IsBin Then Return (If(maxLen > 8000, Wire.BinMax, Wire.Bin), 0, 0)
        Return (If(maxLen > 4000, Wire.NMax, Wire.NStr), 0, 0)
    End Function

    Private Sub TypeInfo(k As (Wire, Integer, Integer))
        Select Case k.Item1
            Case Wire.Int1 : B(&H26) : B(1)
            Case Wire.Int2 : B(&H26) : B(2)
            Case Wire.Int4 : B(&H26) : B(4)
            Case Wire.Int8 : B(&H26) : B(8)
            Case Wire.Bit : B(&H68) : B(1)
            Case Wire.Dec : B(&H6A) : B(17) : B(k.Item2) : B(k.Item3)
            Case Wire.Flt : B(&H6D) : B(8)
            Case Wire.Real : B(&H6D) : B(4)
            Case Wire.DT : B(&H6F) : B(8)
            ' Varchar and char columns also go out as nvarchar here, unlike SQL Server, which
            ' keeps their own types.
            Case Wire.NStr : B(&HE7) : U16(8000) : W(Collation)
            Case Wire.NMax : B(&HE7) : U16(&HFFFF) : W(Collation)
            Case Wire.Bin : B(&HA5) : U16(8000)
            Case Wire.BinMax : B(&HA5) : U16(&HFFFF)
        End Select
    End Sub

    Private Sub Value(k As (Wire, Integer, Integer), v As Object, t As TType)
        Try
            Select Case k.Item1
                Case Wire.Int1, Wire.Int2, Wire.Int4, Wire.Int8
                    If Fn.IsNull(v) Then B(0) : Return
                    Dim n = CLng(Fn.Convert(v, New TType("bigint"), If(TypeOf v Is String, New TType("varchar"), Nothing)))
                    Select Case k.Item1
                        Case Wire.Int1 : B(1) : B(CInt(n))
                        Case Wire.Int2 : B(2) : W(BitConverter.GetBytes(CShort(n)))
                        Case Wire.Int4 : B(4) : I32(CInt(n))
                        Case Else : B(8) : I64(n)
                    End Select
                Case Wire.Bit
                    If Fn.IsNull(v) Then B(0) : Return
                    B(1) : B(CInt(Fn.Convert(v, New TType("bit"))))
                Case Wire.Dec
                    If Fn.IsNull(v) Then B(0) : Return
                    Dim d = If(TypeOf v Is Long, CDec(CLng(v)), CDec(Fn.ToDbl(v)))
                    Dim m = New BigInteger(Math.Round(d * CDec(Math.Pow(10, k.Item3)), MidpointRounding.AwayFromZero))
                    Dim bytes = BigInteger.Abs(m).ToByteArray()
                    Dim buf(15) As Byte
                    Array.Copy(bytes, buf, Math.Min(16, bytes.Length))
                    B(17) : B(If(m.Sign < 0, 0, 1)) : W(buf)
                Case Wire.Flt
                    If Fn.IsNull(v) Then B(0) : Return
                    B(8) : W(BitConverter.GetBytes(Fn.ToDbl(v)))
                Case Wire.Real
                    If Fn.IsNull(v) Then B(0) : Return
                    B(4) : W(BitConverter.GetBytes(CSng(Fn.ToDbl(v))))
                Case Wire.DT
                    Dim d = Fn.ParseDate(v)
                    If Not d.HasValue Then B(0) : Return
                    Dim days = CInt((d.Value.Date - New DateTime(1900, 1, 1)).TotalDays)
                    Dim ticks = CUInt(Math.Round(d.Value.TimeOfDay.TotalMilliseconds * 0.3))
                    B(8) : I32(days) : W(BitConverter.GetBytes(ticks))
                Case Wire.NStr, Wire.NMax
                    Dim s = Fn.ToText(v, t)
                    If s IsNot Nothing AndAlso t IsNot Nothing AndAlso (t.Name = "char" OrElse t.Name = "nchar") AndAlso t.Len > 0 Then s = s.PadRight(t.Len)
                    Dim bytes = If(s Is Nothing, Nothing, Encoding.Unicode.GetBytes(s))
                    Blob(k.Item1 = Wire.NMax, bytes)
                Case Wire.Bin, Wire.BinMax
                    Blob(k.Item1 = Wire.BinMax, If(Fn.IsNull(v), Nothing, If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.Unicode.GetBytes(Fn.ToText(v)))))
            End Select
        Catch ex As SqlErr
            Throw
        Catch ex As Exception
            Throw New SqlErr($"Conversion failed when sending the value '{Fn.ToText(v)}' as {k.Item1}.", 245)
        End Try
    End Sub

    Private Sub Blob(plp As Boolean, bytes As Byte())
        If plp Then
            If bytes Is Nothing Then I64(-1) : Return
            I64(bytes.Length)
            If bytes.Length > 0 Then I32(bytes.Length) : W(bytes)
            I32(0)
        Else
            If bytes Is Nothing Then U16(&HFFFF) : Return
            U16(bytes.Length) : W(bytes)
        End If
    End Sub

    Public Sub Result(cols As List(Of Col), rows As List(Of Object())) Implements ISink.Result
        Dim kinds = cols.Select(Function(c, i) WireKind(c.T, rows, i)).ToList()
        Dim mark = Out.Length
        B(&H81) : U16(cols.Count)
        For i = 0 To cols.Count - 1
            I32(0) : U16(&H9)
            TypeInfo(kinds(i))
            BVarChar(If(cols(i).Name, ""))
        Next
        Try
            For Each row In rows
                B(&HD1)
                For i = 0 To cols.Count - 1
                    Value(kinds(i), row(i), cols(i).T)
                Next
            Next
        Catch ex As SqlErr
            ' Rows already built for this result are dropped, so the client gets only the error;
            ' SQL Server streams earlier rows before reporting it.
            Out.SetLength(mark)
            Throw
        End Try
    End Sub

    Public Sub StmtDone(count As Long, hasCount As Boolean, inProc As Boolean, isSelect As Boolean) Implements ISink.StmtDone
        Done(If(inProc OrElse InRpc, &HFF, &HFD), 1 Or If(hasCount, &H10, 0), If(isSelect, &HC1, &HC3), count)
    End Sub

    Public Sub Info(msg As String) Implements ISink.Info
        Message(&HAB, 0, 0, msg)
    End Sub
End Class
