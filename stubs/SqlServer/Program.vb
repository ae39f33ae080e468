' Stand-in for SQL Server: speaks TDS 7.4 on 127.0.0.1 for System.Data.SqlClient and keeps the data in
' SQLite files (one per database) through Mono.Data.Sqlite.  Run: mono SqlServer.exe <port> <dataFolder> <schemaFolder>
Imports System.Net
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Threading

Public Module Program
    Public Sub Main(args As String())
        Dim port = CInt(args(0))
        Catalog.Init(args(1), args(2))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        While True
            Dim client = listener.AcceptTcpClient()
            Dim th As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            th.Start()
        End While
    End Sub

    Private Sub Serve(client As TcpClient)
        Dim c As New TdsConnection(client)
        Try
            c.Run()
        Catch ex As IOException
        Catch ex As Exception
            Console.WriteLine("connection error: " & ex.ToString())
        Finally
            c.Dispose()
        End Try
    End Sub
End Module

Public Class TdsConnection
    Implements IDisposable
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private Sess As Session
    Private LoginDb As String
    Private Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("SQLSERVER_TRACE") = "1"

    Public Sub New(c As TcpClient)
        Client = c : Net = c.GetStream()
        c.NoDelay = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock Gate
            If Sess IsNot Nothing Then
                If Sess.TranCount > 0 Then Try : Exec1(Sess.Conn, "ROLLBACK") : Catch : End Try
                Sess.Close()
            End If
        End SyncLock
        Client.Close()
    End Sub

    Private Function ReadFull(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = Net.Read(b, got, n - got)
            If k <= 0 Then Throw New IOException("closed")
            got += k
        End While
        Return b
    End Function

    Public Sub Run()
        While True
            Dim ms As New MemoryStream
            Dim type As Byte = 0, status As Byte = 0, reset = False
            Do
                Dim h = ReadFull(8)
                type = h(0) : status = h(1)
                If (status And &H8) <> 0 OrElse (status And &H10) <> 0 Then reset = True
                Dim len = (CInt(h(2)) << 8) Or h(3)
                Dim body = ReadFull(len - 8)
                ms.Write(body, 0, body.Length)
            Loop While (status And 1) = 0
            Dim data = ms.ToArray()
            If type = &H12 Then
                Send(&H4, PreloginResponse())
                Continue While
            End If
            Dim w As New TokenWriter
            Dim isRpc = type = 3
            SyncLock Gate
                Try
                    If reset AndAlso Sess IsNot Nothing Then ResetSession()
                    If Sess IsNot Nothing Then Sess.Out = w : Sess.InProc = 0
                    Select Case type
                        Case &H10 : Login(data, w)
                        Case &H1 : Batch(data, w)
                        Case &H3 : Rpc(data, w)
                        Case &H7 : BulkLoad(data, w)
                        ' An attention packet is answered with a DONE token that acknowledges the
                        ' attention, but nothing is cancelled. Each earlier request has already
                        ' run to completion before this packet is read.
                        Case &H6 : w.Done(&HFD, &H20, 0, 0)
                        Case Else : Throw New SqlError("Unsupported TDS packet type " & type)
                    End Select
                Catch ex As Exception
                    ' Errors that are not SqlError all get number 50000, and every error goes out
                    ' with severity 16. SQL Server reports each error with its own number and
                    ' severity class.
                    Dim num = If(TypeOf ex Is SqlError, CType(ex, SqlError).Number, 50000)
                    If Not TypeOf ex Is SqlError Then Console.WriteLine(ex.ToString()) Else If Trace Then Console.WriteLine("error: " & ex.Message)
                    w.ErrorTok(num, 16, ex.Message)
                    w.Done(If(isRpc, &HFE, &HFD), 2, 0, 0)
                End Try
            End SyncLock
            Send(&H4, w.ToArray())
            If type = &H10 AndAlso Sess Is Nothing Then Return
        End While
    End Sub

    Private Sub Send(type As Byte, payload As Byte())
        Dim max = PacketSize - 8
        Dim pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(max, payload.Length - pos)
            Dim last = pos + n >= payload.Length
            Dim h As Byte() = {type, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, id, 0}
            Net.Write(h, 0, 8)
            Net.Write(payload, pos, n)
            pos += n : id = CByte((id + 1) And &HFF)
        Loop While pos < payload.Length
    End Sub

    Private Function PreloginResponse() As Byte()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS, terminator
        Dim opts As Byte() = {0, 1, 2, 3, 4}
        Dim lens As Integer() = {6, 1, 1, 4, 1}
        Dim data As Byte() = {11, 0, 0, 0, 0, 0, 2, 0, 0, 0, 0, 0, 0}
        Dim r As New List(Of Byte)
        Dim off = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            r.Add(opts(i)) : r.Add(CByte(off >> 8)) : r.Add(CByte(off And &HFF)) : r.Add(0) : r.Add(CByte(lens(i)))
            off += lens(i)
        Next
        r.Add(&HFF)
        r.AddRange(data)
        Return r.ToArray()
    End Function

    ''' <summary>
    ''' Any login name and password are accepted without a check, unlike SQL Server, which
    ''' authenticates the login. Only the database name and the packet size are read from the login
    ''' record.
    ''' </summary>
    Private Sub Login(d As Byte(), w As TokenWriter)
        PacketSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(d, 8)))
        Dim dbOff = BitConverter.ToUInt16(d, 68), dbLen = BitConverter.ToUInt16(d, 70)
        Dim dbName = If(dbLen > 0, Encoding.Unicode.GetString(d, dbOff, dbLen * 2), "")
        Dim db = If(dbName = "", DbNames.FirstOrDefault(), Canon(dbName))
        If db Is Nothing Then
            w.ErrorTok(4060, 11, "Cannot open database """ & dbName & """ requested by the login. The login failed.")
            w.Done(&HFD, 2, 0, 0)
            Return
        End If
        LoginDb = db
        Sess = New Session(db, w)
        w.EnvChange(1, db, "master")
        w.EnvChangeBytes(7, {&H9, &H4, &HD0, &H0, &H34}, {})
        w.LoginAck()
        w.EnvChange(4, PacketSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub ResetSession()
        If Sess.Db <> LoginDb Then Sess.Open(LoginDb)
        If Sess.TranCount > 0 Then Exec1(Sess.Conn, "ROLLBACK")
        Sess.TranCount = 0 : Sess.FmtOnly = False : Sess.Browse = False : Sess.NoCount = False
    End Sub

    Private Shared Function SkipHeaders(d As Byte()) As Integer
        If d.Length >= 4 Then
            Dim total = BitConverter.ToInt32(d, 0)
            If total >= 4 AndAlso total <= d.Length Then Return total
        End If
        Return 0
    End Function

    Private Sub Batch(d As Byte(), w As TokenWriter)
        Dim p = SkipHeaders(d)
        Dim sql = Encoding.Unicode.GetString(d, p, d.Length - p)
        If Trace Then Console.WriteLine("batch: " & sql)
        Sess.RunBatch(sql)
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Rpc(d As Byte(), w As TokenWriter)
        Dim rd As New PacketReader(d)
        rd.Pos = SkipHeaders(d)
        Dim nameLen = rd.U16()
        Dim name As String
        If nameLen = &HFFFF Then
            Dim id = rd.U16()
            ' Of the numbered system procedures only id 10 is recognised. Any other id is rejected
            ' below, whereas SQL Server also runs the other system procedures it sends by id.
            name = If(id = 10, "sp_executesql", "#" & id)
        Else
            name = rd.UStr(nameLen)
        End If
        rd.U16() ' option flags
        Dim ps As New List(Of RpcParam)
        While rd.Pos < d.Length
            ' A 0x80 or 0xFF byte separates RPC calls batched in one request. Parsing stops there,
            ' so only the first call runs, whereas SQL Server executes each call in the batch.
            If d(rd.Pos) = &H80 OrElse d(rd.Pos) = &HFF Then Exit While
            Dim pn = rd.UStr(rd.U8())
            Dim st = rd.U8()
            Dim ti = rd.TypeInfo()
            ps.Add(New RpcParam With {.Name = pn, .IsOutput = (st And 1) <> 0, .Type = ti, .Value = rd.Value(ti)})
        End While
        Dim status As Integer = 0
        If Trace Then Console.WriteLine("rpc " & name & ": " & String.Join(", ", ps.Select(Function(x) x.Name & "=" & Convert.ToString(x.Value))))
        If name = "sp_executesql" Then
            Dim stmt = CStr(ps(0).Value)
            ' The second sp_executesql argument, the parameter declaration string, is skipped
            ' unread. The remaining arguments are passed on as they arrived, without the declared
            ' types that SQL Server would apply.
            Dim args = ps.Skip(2).ToList()
            Sess.ExecuteSql(stmt, args)
        ElseIf name.StartsWith("#") Then
            Throw New SqlError("Unsupported system procedure id " & name.Substring(1))
        Else
            status = Sess.RunProc(name, ps, True)
        End If
        w.ReturnStatus(status)
        For i = 0 To ps.Count - 1
            If ps(i).IsOutput Then w.ReturnValue(i, ps(i).Name, ps(i).Type, ps(i).Value)
        Next
        w.Done(&HFE, 0, 0, 0)
    End Sub

    Private Sub BulkLoad(d As Byte(), w As TokenWriter)
        Dim rd As New PacketReader(d)
        Dim cols As New List(Of ColInfo)
        Dim rows As New List(Of Object())
        While rd.Pos < d.Length
            Dim tok = rd.U8()
            If tok = &H81 Then
                Dim n = rd.U16()
                If n = &HFFFF Then n = 0
                For i = 1 To n
                    rd.Pos += 4
                    rd.U16()
                    Dim c = rd.TypeInfo()
                    If c.TType = &H23 OrElse c.TType = &H63 OrElse c.TType = &H22 Then
                        Dim parts = rd.U8()
                        For k = 1 To parts : rd.UStr(rd.U16()) : Next
                    End If
                    c.Name = rd.UStr(rd.U8())
                    cols.Add(c)
                Next
            ElseIf tok = &HD1 Then
                Dim r(cols.Count - 1) As Object
                For i = 0 To cols.Count - 1 : r(i) = rd.Value(cols(i)) : Next
                rows.Add(r)
            Else
                Exit While
            End If
        End While
        Dim bt = Sess.BulkTable
        If bt Is Nothing Then Throw New SqlError("Bulk load without insert bulk.")
        Dim k2 = 2
        While k2 + 1 < bt.Count AndAlso bt(k2 + 1).IsSym(".") : k2 += 2 : End While
        Dim table = bt(k2).Text
        Sess.BulkTable = Nothing
        Dim sql = "INSERT INTO [" & table & "] (" & String.Join(", ", cols.Select(Function(c) "[" & c.Name & "]")) & ") VALUES (" &
                  String.Join(", ", cols.Select(Function(c, i) "@p" & i)) & ")"
        Dim own = Sess.TranCount = 0
        If own Then Exec1(Sess.Conn, "BEGIN")
        Try
            Using cmd As New SqliteCommand(sql, Sess.Conn)
                For i = 0 To cols.Count - 1 : cmd.Parameters.Add(New SqliteParameter("@p" & i)) : Next
                For Each r In rows
                    For i = 0 To cols.Count - 1 : cmd.Parameters(i).Value = ToDb(r(i)) : Next
                    cmd.ExecuteNonQuery()
                Next
            End Using
            If own Then Exec1(Sess.Conn, "COMMIT")
        Catch ex As SqliteException
            If own Then Exec1(Sess.Conn, "ROLLBACK")
            Throw New SqlError(Session.LastLine(ex.Message), 4816)
        End Try
        w.Done(&HFD, &H10, &HC3, rows.Count)
    End Sub
End Class

' Reads values the client sends (RPC parameters and bulk-load rows).
Public Class PacketReader
    Public D As Byte(), Pos As Integer
    Public Sub New(d As Byte())
        Me.D = d
    End Sub
    Public Function U8() As Byte
        Pos += 1 : Return D(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(D, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(D, Pos - 4)
    End Function
    Public Function I64() As Long
        Pos += 8 : Return BitConverter.ToInt64(D, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(D, Pos, b, 0, n) : Pos += n
        Return b
    End Function
    Public Function UStr(chars As Integer) As String
        Pos += chars * 2 : Return Encoding.Unicode.GetString(D, Pos - chars * 2, chars * 2)
    End Function

    Public Function TypeInfo() As ColInfo
        Dim c As New ColInfo With {.TType = U8(), .Len = 0}
        Select Case c.TType
            Case &H30, &H32 : c.Len = 1
            Case &H34 : c.Len = 2
            Case &H38, &H3B, &H7A, &H3A : c.Len = 4
            Case &H7F, &H3E, &H3C, &H3D : c.Len = 8
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : c.Len = U8()
            Case &H6A, &H6C : c.Len = U8() : c.Prec = U8() : c.Scale = U8()
            Case &H28
            Case &H29, &H2A, &H2B : c.Scale = U8()
            Case &HA7, &HAF, &HE7, &HEF : c.Len = U16() : Pos += 5
            Case &HA5, &HAD : c.Len = U16()
            Case &H23, &H63 : c.Len = I32() : Pos += 5
            Case &H22 : c.Len = I32()
            Case Else : Throw New SqlError("Unsupported parameter type 0x" & c.TType.ToString("X2"))
        End Select
        Return c
    End Function

    Public Function Value(c As ColInfo) As Object
        Dim t = c.TType
        Select Case t
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3C, &H7A, &H3D, &H3A
                Return Fixed(t, c.Len)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26 : Return Fixed(If(n = 1, &H30, If(n = 2, &H34, If(n = 4, &H38, &H7F))), n)
                    Case &H68 : Return U8() <> 0
                    Case &H6D : Return Fixed(If(n = 4, &H3B, &H3E), n)
                    Case &H6E : Return Fixed(If(n = 4, &H7A, &H3C), n)
                    Case &H6F : Return Fixed(If(n = 4, &H3A, &H3D), n)
                    Case Else : Return New Guid(Bytes(16))
                End Select
            Case &H6A, &H6C
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Dim sign = U8()
                Dim mag = Bytes(n - 1).Concat({CByte(0)}).ToArray()
                Dim r = Decimal.Parse(New BigInteger(mag).ToString(), CultureInfo.InvariantCulture)
                For i = 1 To c.Scale : r /= 10D : Next
                Return If(sign = 0, -r, r)
            Case &H28
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Return New DateTime(1, 1, 1).AddDays(U24())
            Case &H29, &H2A, &H2B
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Dim tl = If(c.Scale <= 2, 3, If(c.Scale <= 4, 4, 5))
                Dim tb = Bytes(tl).Concat(New Byte(7 - tl) {}).ToArray()
                Dim ticks = BitConverter.ToInt64(tb, 0) * CLng(Math.Pow(10, 7 - c.Scale))
                If t = &H29 Then Return New TimeSpan(ticks)
                Dim dt = New DateTime(1, 1, 1).AddDays(U24()).AddTicks(ticks)
                If t = &H2B Then Pos += 2
                Return dt
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim raw As Byte()
                If c.Len = &HFFFF Then
                    Dim total = I64()
                    If total = -1 Then Return DBNull.Value
                    Dim ms As New MemoryStream
                    Do
                        Dim k = I32()
                        If k = 0 Then Exit Do
                        ms.Write(Bytes(k), 0, k)
                    Loop
                    raw = ms.ToArray()
                Else
                    Dim k = U16()
                    If k = &HFFFF Then Return DBNull.Value
                    raw = Bytes(k)
                End If
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(raw)
                ' Single-byte character data is always decoded as Latin-1, whatever collation the
                ' client sent. SQL Server uses the code page of that collation.
                If t = &HA7 OrElse t = &HAF Then Return Encoding.GetEncoding(28591).GetString(raw)
                Return raw
            Case &H23, &H63, &H22
                Dim k = I32()
                If k = -1 Then Return DBNull.Value
                Dim raw = Bytes(k)
                If t = &H63 Then Return Encoding.Unicode.GetString(raw)
                If t = &H23 Then Return Encoding.GetEncoding(28591).GetString(raw)
                Return raw
        End Select
        Return DBNull.Value
    End Function

    Private Function U24() As Integer
        Dim b = Bytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Function Fixed(t As Integer, n As Integer) As Object
        Select Case t
            Case &H30 : Return CInt(U8())
            Case &H32 : Return U8() <> 0
            Case &H34 : Pos += 2 : Return CInt(BitConverter.ToInt16(D, Pos - 2))
            Case &H38 : Return I32()
            Case &H7F : Return I64()
            Case &H3B : Pos += 4 : Return CDbl(BitConverter.ToSingle(D, Pos - 4))
            Case &H3E : Pos += 8 : Return BitConverter.ToDouble(D, Pos - 8)
            Case &H3C
                Dim hi = CLng(I32()), lo = CLng(CUInt(BitConverter.ToUInt32(D, Pos))) : Pos += 4
                Return CDec((hi << 32) Or lo) / 10000D
            Case &H7A : Return CDec(I32()) / 10000D
            Case &H3D
                Dim days = I32(), ticks = BitConverter.ToUInt32(D, Pos) : Pos += 4
                Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0))
            Case &H3A
                Dim days = U16(), mins = U16()
                Return New DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins)
        End Select
        Return DBNull.Value
    End Function
End Class

' Builds the token stream of one response.
Public Class TokenWriter
    Private ms As New MemoryStream
    Private w As New BinaryWriter(ms)
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function
    Public Sub B(x As Integer)
        w.Write(CByte(x And &HFF))
    End Sub
    Public Sub U16(x As Integer)
        w.Write(CUShort(x And &HFFFF))
    End Sub
    Public Sub I32(x As Integer)
        w.Write(x)
    End Sub
    Public Sub I64(x As Long)
        w.Write(x)
    End Sub
    Public Sub Raw(b As Byte())
        w.Write(b)
    End Sub
    Public Sub BStr(s As String)
        B(s.Length) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsStr(s As String)
        U16(s.Length) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub WithLen(token As Byte, body As Action(Of TokenWriter))
        Dim t As New TokenWriter
        body(t)
        Dim bytes = t.ToArray()
        B(token) : U16(bytes.Length) : Raw(bytes)
    End Sub

    Public Sub EnvChange(type As Byte, nv As String, ov As String)
        WithLen(&HE3, Sub(t)
                          t.B(type) : t.BStr(nv) : t.BStr(ov)
                      End Sub)
    End Sub
    Public Sub EnvChangeBytes(type As Byte, nv As Byte(), ov As Byte())
        WithLen(&HE3, Sub(t)
                          t.B(type) : t.B(nv.Length) : t.Raw(nv) : t.B(ov.Length) : t.Raw(ov)
                      End Sub)
    End Sub
    Public Sub LoginAck()
        WithLen(&HAD, Sub(t)
                          ' The same TDS version and product version are reported on every login,
                          ' whatever version the client asked for.
                          t.B(1) : t.Raw({&H74, 0, 0, &H4}) : t.BStr("Microsoft SQL Server") : t.Raw({11, 0, 0, 0})
                      End Sub)
    End Sub
    Public Sub ErrorTok(num As Integer, cls As Byte, msg As String)
        WithLen(&HAA, Sub(t)
                          ' The server name is always "localhost", the procedure name is empty,
                          ' and the line number is always 1. SQL Server fills these with the
                          ' actual server, procedure and line.
                          t.I32(num) : t.B(1) : t.B(cls) : t.UsStr(msg) : t.BStr("localhost") : t.BStr("") : t.I32(1)
                      End Sub)
    End Sub
    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub
    Public Sub ReturnStatus(v As Integer)
        B(&H79) : I32(v)
    End Sub
    Public Sub ReturnValue(ordinal As Integer, name As String, c As ColInfo, v As Object)
        B(&HAC) : U16(ordinal) : BStr(name) : B(1) : I32(0) : U16(0)
        TypeInfo(c) : Value(c, v)
    End Sub

    Public Sub TypeInfo(c As ColInfo)
        B(c.TType)
        Select Case c.TType
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : B(c.Len)
            Case &H6A, &H6C : B(17) : B(c.Prec) : B(c.Scale)
            ' Every character column and parameter is described with the one fixed collation in
            ' Collation, whatever the source data was.
            Case &HE7, &HEF, &HA7, &HAF : U16(c.Len) : Raw(Collation)
            Case &HA5, &HAD : U16(c.Len)
            Case &H29, &H2A, &H2B : B(c.Scale)
        End Select
    End Sub

    Public Sub Result(cols As List(Of ColInfo), rows As List(Of Object()), table As String)
        B(&H81) : U16(cols.Count)
        For Each c In cols
            I32(0)
            U16(If(c.Nullable, 1, 0) Or If(c.Updatable, 8, 0) Or If(c.Identity, &H10, 0) Or If(c.Hidden, &H2000, 0) Or If(c.IsKey, &H4000, 0))
            TypeInfo(c)
            BStr(c.Name)
        Next
        If table IsNot Nothing Then
            WithLen(&HA4, Sub(t)
                              t.B(1) : t.UsStr(table)
                          End Sub)
            WithLen(&HA5, Sub(t)
                              For i = 0 To cols.Count - 1
                                  Dim c = cols(i)
                                  t.B(i + 1) : t.B(c.TableNum)
                                  t.B(If(c.IsExpr, 4, 0) Or If(c.IsKey, 8, 0) Or If(c.Hidden, &H10, 0))
                              Next
                          End Sub)
        End If
        For Each r In rows
            B(&HD1)
            For i = 0 To cols.Count - 1 : Value(cols(i), r(i)) : Next
        Next
    End Sub

    Private Shared Function ToDate(v As Object) As DateTime?
        If TypeOf v Is DateTime Then Return CDate(v)
        Return DateArg(v)
    End Function

    Private Shared Function ToDec(v As Object) As Decimal?
        Try
            If TypeOf v Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
                Return Nothing
            End If
            If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
            Return Convert.ToDecimal(v, CultureInfo.InvariantCulture)
        Catch
            Return Nothing
        End Try
    End Function

    Private Shared Function Text(v As Object) As String
        If TypeOf v Is DateTime Then Return FmtDate(CDate(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        Return AsText(v)
    End Function

    Public Sub Value(c As ColInfo, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.TType
            Case &H26
                Dim d = If(isNull, Nothing, ToDec(v))
                If d.HasValue Then
                    Dim n = Decimal.Truncate(d.Value)
                    Dim ok = (c.Len = 8 AndAlso n >= Long.MinValue AndAlso n <= Long.MaxValue) OrElse (c.Len = 4 AndAlso n >= Integer.MinValue AndAlso n <= Integer.MaxValue) OrElse
                             (c.Len = 2 AndAlso n >= Short.MinValue AndAlso n <= Short.MaxValue) OrElse (c.Len = 1 AndAlso n >= 0 AndAlso n <= 255)
                    If ok Then
                        B(c.Len)
                        Dim l = CLng(n)
                        Select Case c.Len
                            Case 1 : B(CInt(l))
                            Case 2 : w.Write(CShort(l))
                            Case 4 : w.Write(CInt(l))
                            Case Else : w.Write(l)
                        End Select
                        Return
                    End If
                End If
                B(0)
            Case &H68
                Dim d = If(isNull, Nothing, ToDec(If(TypeOf v Is String AndAlso CStr(v).Equals("true", StringComparison.OrdinalIgnoreCase), 1, If(TypeOf v Is String AndAlso CStr(v).Equals("false", StringComparison.OrdinalIgnoreCase), 0, v))))
                If d.HasValue Then B(1) : B(If(d.Value <> 0, 1, 0)) Else B(0)
            Case &H6A, &H6C
                Dim d = If(isNull, Nothing, ToDec(v))
                If Not d.HasValue Then B(0) : Return
                Dim x = Math.Round(d.Value, c.Scale, MidpointRounding.AwayFromZero)
                Dim big = BigInteger.Parse(Decimal.Truncate(Math.Abs(x) * CDec(Math.Pow(10, c.Scale))).ToString(CultureInfo.InvariantCulture))
                Dim mag = big.ToByteArray()
                Dim buf(15) As Byte
                Array.Copy(mag, buf, Math.Min(16, mag.Length))
                B(17) : B(If(x < 0, 0, 1)) : Raw(buf)
            Case &H6E
                Dim d = If(isNull, Nothing, ToDec(v))
                If Not d.HasValue Then B(0) : Return
                Dim m = CLng(Math.Round(d.Value * 10000D))
                If c.Len = 4 Then
                    B(4) : I32(CInt(m))
                Else
                    B(8) : I32(CInt(m >> 32)) : w.Write(CUInt(m And &HFFFFFFFFL))
                End If
            Case &H6D
                Dim d = If(isNull, Nothing, ToDec(v))
                Dim f As Double? = Nothing
                If TypeOf v Is Double Then f = CDbl(v) Else If d.HasValue Then f = CDbl(d.Value)
                If Not f.HasValue Then B(0) : Return
                If c.Len = 4 Then B(4) : w.Write(CSng(f.Value)) Else B(8) : w.Write(f.Value)
            Case &H6F
                Dim d = If(isNull, Nothing, ToDate(v))
                ' A date before 1753 cannot be stored in datetime, and here it is sent as NULL.
                ' SQL Server raises an out-of-range conversion error instead.
                If Not d.HasValue OrElse d.Value.Year < 1753 Then B(0) : Return
                Dim x = d.Value
                If c.Len = 4 Then
                    B(4) : U16(CInt((x.Date - New DateTime(1900, 1, 1)).TotalDays)) : U16(x.Hour * 60 + x.Minute)
                Else
                    Dim days = CInt((x.Date - New DateTime(1900, 1, 1)).TotalDays)
                    Dim ticks = CLng(Math.Round(x.TimeOfDay.TotalMilliseconds * 0.3))
                    If ticks >= 25920000 Then days += 1 : ticks = 0
                    B(8) : I32(days) : w.Write(CUInt(ticks))
                End If
            Case &H28
                Dim d = If(isNull, Nothing, ToDate(v))
                If Not d.HasValue Then B(0) : Return
                Dim n = CInt((d.Value.Date - New DateTime(1, 1, 1)).TotalDays)
                B(3) : B(n) : B(n >> 8) : B(n >> 16)
            Case &H2A
                Dim d = If(isNull, Nothing, ToDate(v))
                If Not d.HasValue Then B(0) : Return
                Dim tl = If(c.Scale <= 2, 3, If(c.Scale <= 4, 4, 5))
                Dim units = d.Value.TimeOfDay.Ticks \ CLng(Math.Pow(10, 7 - c.Scale))
                Dim n = CInt((d.Value.Date - New DateTime(1, 1, 1)).TotalDays)
                B(tl + 3)
                Raw(BitConverter.GetBytes(units).Take(tl).ToArray())
                B(n) : B(n >> 8) : B(n >> 16)
            Case &H24
                If isNull Then B(0) : Return
                B(16) : Raw(If(TypeOf v Is Guid, CType(v, Guid), New Guid(CStr(v))).ToByteArray())
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                If isNull Then
                    If c.IsPlp Then I64(-1) Else U16(&HFFFF)
                    Return
                End If
                Dim bytes As Byte()
                If c.TType = &HA5 OrElse c.TType = &HAD Then
                    bytes = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(Text(v)))
                ElseIf c.TType = &HA7 OrElse c.TType = &HAF Then
                    bytes = Encoding.GetEncoding(28591).GetBytes(Text(v))
                Else
                    bytes = Encoding.Unicode.GetBytes(Text(v))
                End If
                If c.IsPlp Then
                    I64(bytes.Length)
                    If bytes.Length > 0 Then I32(bytes.Length) : Raw(bytes)
                    I32(0)
                Else
                    If bytes.Length > c.Len Then bytes = bytes.Take(c.Len).ToArray()
                    U16(bytes.Length) : Raw(bytes)
                End If
            Case Else
                B(0)
        End Select
    End Sub
End Class
