' Stand-in for Microsoft SQL Server, used because no SQL Server can be had here.
' It speaks the part of TDS that Mono's System.Data.SqlClient uses (PRELOGIN without encryption,
' LOGIN7 with any SQL login, SQL batches, RPC sp_executesql, transaction requests, ATTENTION) and
' keeps the data in SQLite through Mono.Data.Sqlite, translating the T-SQL it receives (TSql.vb).
' Usage: mono SqlServer.exe <port> <database file> <schema.sql>
' A missing database file is created from the T-SQL schema (statements separated by lines holding only GO).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Mono.Data.Sqlite

Friend Module Program
    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SqlServer.exe <port> <database file> <schema.sql>")
            Return 2
        End If
        For Each f In {GetType(FnConvert), GetType(FnGetDate), GetType(FnLen), GetType(FnConcat)}
            SqliteFunction.RegisterFunction(f)
        Next
        Dim dbFile = Path.GetFullPath(args(1))
        If Not File.Exists(dbFile) Then
            Dim err = CreateDatabase(dbFile, args(2))
            If err IsNot Nothing Then
                Console.Error.WriteLine(err)
                File.Delete(dbFile)
                Return 1
            End If
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0) & " (" & dbFile & ")")
        Do
            Dim s As New Session(listener.AcceptTcpClient(), dbFile)
            Dim th As New Thread(AddressOf s.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    Function CreateDatabase(dbFile As String, schema As String) As String
        Dim eng As New Engine(dbFile)
        Try
            Dim chunks = RegularExpressions.Regex.Split(File.ReadAllText(schema), "^[ \t]*GO[ \t]*\r?$", RegularExpressions.RegexOptions.Multiline Or RegularExpressions.RegexOptions.IgnoreCase)
            For Each chunk In chunks
                For Each r In eng.Run(chunk, Nothing)
                    If r.ErrorText IsNot Nothing Then Return "schema error: " & r.ErrorText & vbLf & chunk.Trim()
                Next
            Next
            ' SQLite checks a view's columns only when it is used
            For Each v In eng.Run("SELECT name FROM sqlite_master WHERE type = 'view'", Nothing)(0).Rows
                Dim r = eng.Run("SELECT * FROM [" & v(0).ToString() & "] WHERE 0 = 1", Nothing)(0)
                If r.ErrorText IsNot Nothing Then Return "schema error in view " & v(0).ToString() & ": " & r.ErrorText
            Next
        Finally
            eng.Close()
        End Try
        Return Nothing
    End Function
End Module

' Little-endian writer for TDS tokens
Friend Class Buf
    Public ReadOnly S As New MemoryStream()
    Sub B(v As Integer)
        S.WriteByte(CByte(v And &HFF))
    End Sub
    Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub Bytes(b() As Byte)
        S.Write(b, 0, b.Length)
    End Sub
    Sub BVar(t As String)
        B(t.Length) : Bytes(Encoding.Unicode.GetBytes(t))
    End Sub
    Sub UsVar(t As String)
        U16(t.Length) : Bytes(Encoding.Unicode.GetBytes(t))
    End Sub
    Sub Token(type As Integer, body As Buf)   ' token with a 16-bit length
        B(type) : U16(CInt(body.S.Length)) : Bytes(body.S.ToArray())
    End Sub
End Class

' Reader over a request payload
Friend Class Rd
    ReadOnly P() As Byte
    Public Pos As Integer
    Sub New(p() As Byte, pos As Integer)
        Me.P = p : Me.Pos = pos
    End Sub
    ReadOnly Property Left As Integer
        Get
            Return P.Length - Pos
        End Get
    End Property
    Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(P, Pos, r, 0, n) : Pos += n
        Return r
    End Function
    Function B() As Integer
        Pos += 1 : Return P(Pos - 1)
    End Function
    Function U16() As Integer
        Pos += 2 : Return P(Pos - 2) Or (CInt(P(Pos - 1)) << 8)
    End Function
    Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(P, Pos - 4)
    End Function
    Function I64() As Long
        Pos += 8 : Return BitConverter.ToInt64(P, Pos - 8)
    End Function
    Function UStr(chars As Integer) As String
        Return Encoding.Unicode.GetString(Take(chars * 2))
    End Function
    Function Uint(n As Integer) As Long   ' unsigned little-endian integer of n bytes
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1
            v = (v << 8) Or P(Pos + i)
        Next
        Pos += n
        Return v
    End Function
End Class

Friend Class Session
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    ReadOnly Client As TcpClient
    ReadOnly Net As NetworkStream
    ReadOnly DbFile As String
    Dim Eng As Engine
    Dim TxnId As Long

    Sub New(c As TcpClient, dbFile As String)
        Client = c : Net = c.GetStream() : Me.DbFile = dbFile
    End Sub

    Sub Run()
        Try
            Eng = New Engine(DbFile)
            Do
                Dim type As Integer
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(PreloginReply())
                    Case &H10 : Send(LoginReply(msg))
                    Case &H1
                        Dim hl = BitConverter.ToInt32(msg, 0)
                        Send(Results(Eng.Run(Encoding.Unicode.GetString(msg, hl, msg.Length - hl), Nothing), False))
                    Case &H3 : Send(Rpc(msg))
                    Case &HE : Send(Tm(msg))
                    ' An attention is read only after the previous batch has finished and been
                    ' answered, so it never cancels running work as it does on SQL Server. The
                    ' reply only acknowledges it.
                    Case &H6 : Send(Done(&HFD, &H20, 0, 0))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("session failed: " & ex.ToString())
        Finally
            If Eng IsNot Nothing Then Eng.Close()
            Client.Close()
        End Try
    End Sub

    ' ---- framing ----
    Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = Net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    Function ReadMessage(ByRef type As Integer) As Byte()
        Dim ms As New MemoryStream()
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            Dim body = ReadExact(((CInt(h(2)) << 8) Or h(3)) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Sub Send(b As Buf)
        Dim data = b.S.ToArray(), pos = 0, id = 1
        Do
            Dim n = Math.Min(4088, data.Length - pos), last = pos + n >= data.Length
            Dim pk(n + 7) As Byte
            pk(0) = 4 : pk(1) = If(last, 1, 0) : pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And &HFF)
            ' Every packet carries the same process id, so all sessions report one SPID, whereas
            ' SQL Server gives each connection its own.
            pk(5) = &H34 : pk(6) = CByte(id And &HFF)
            Array.Copy(data, pos, pk, 8, n)
            Net.Write(pk, 0, pk.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---- login ----
    Function PreloginReply() As Buf
        Dim b As New Buf
        Dim opts = {New Integer() {0, 26, 6}, New Integer() {1, 32, 1}, New Integer() {2, 33, 1}, New Integer() {3, 34, 0}, New Integer() {4, 34, 1}}
        For Each o In opts
            b.B(o(0)) : b.B(o(1) >> 8) : b.B(o(1)) : b.B(0) : b.B(o(2))
        Next
        b.B(&HFF)
        b.Bytes({16, 0, 0, 0, 0, 0})   ' version
        b.B(2)                         ' encryption not supported
        b.B(0) : b.B(0)                ' instance, MARS off
        Return b
    End Function

    Function LoginReply(msg() As Byte) As Buf
        Dim ib = BitConverter.ToUInt16(msg, 68), cch = BitConverter.ToUInt16(msg, 70)
        ' Whatever database the login names is reported back, and the one file given at start-up
        ' serves it. SQL Server would refuse a database it does not have.
        Dim db = If(cch > 0, Encoding.Unicode.GetString(msg, ib, cch * 2), "master")
        Dim b As New Buf, t As New Buf
        t.B(1) : t.BVar(db) : t.BVar("master") : b.Token(&HE3, t)
        t = New Buf : t.B(7) : t.B(5) : t.Bytes(Collation) : t.B(0) : b.Token(&HE3, t)
        t = New Buf : t.B(2) : t.BVar("us_english") : t.BVar("") : b.Token(&HE3, t)
        t = New Buf : t.B(1) : t.Bytes({&H74, 0, 0, 4}) : t.BVar("Microsoft SQL Server") : t.Bytes({16, 0, 0, 0}) : b.Token(&HAD, t)
        t = New Buf : t.B(4) : t.BVar("8000") : t.BVar("4096") : b.Token(&HE3, t)
        b.S.Write(Done(&HFD, 0, 0, 0).S.ToArray(), 0, 13)
        Return b
    End Function

    Shared Function ErrorToken(text As String) As Buf
        Dim t As New Buf
        t.I32(50000) : t.B(1) : t.B(16) : t.UsVar(text) : t.BVar("standin") : t.BVar("") : t.I32(1)
        Return t
    End Function

    Shared Function Done(token As Integer, status As Integer, curCmd As Integer, count As Long) As Buf
        Dim b As New Buf
        b.B(token) : b.U16(status) : b.U16(curCmd) : b.I64(count)
        Return b
    End Function

    ' ---- transactions: accepted, each statement commits on its own ----
    Function Tm(msg() As Byte) As Buf
        Dim kind = BitConverter.ToUInt16(msg, BitConverter.ToInt32(msg, 0))
        Dim b As New Buf, t As New Buf
        If kind = 5 Then
            TxnId += 1
            t.B(8) : t.B(8) : t.I64(TxnId) : t.B(0)
            b.Token(&HE3, t)
        ElseIf kind = 7 OrElse kind = 8 Then
            t.B(If(kind = 7, 9, 10)) : t.B(0) : t.B(8) : t.I64(TxnId)
            b.Token(&HE3, t)
        End If
        b.S.Write(Done(&HFD, 0, 0, 0).S.ToArray(), 0, 13)
        Return b
    End Function

    ' ---- RPC: sp_executesql ----
    Function Rpc(msg() As Byte) As Buf
        Dim r As New Rd(msg, BitConverter.ToInt32(msg, 0))
        Dim nameLen = r.U16(), proc As String
        If nameLen = &HFFFF Then proc = "#" & r.U16() Else proc = r.UStr(nameLen)
        r.U16()
        Dim vals As New List(Of Object), prm As New Dictionary(Of String, Object)
        While r.Left > 0
            Dim b0 = r.B()
            If b0 = &HFF OrElse b0 = &H80 Then Exit While
            Dim name = r.UStr(b0) : r.B()
            Dim v = ReadValue(r)
            vals.Add(v)
            If vals.Count > 2 AndAlso name.Length > 1 Then prm(name.Substring(1).ToLowerInvariant()) = v
        End While
        Dim res As List(Of Result)
        ' Only sp_executesql runs. Any other procedure name gets SQL Server's not-found message,
        ' because this stub holds no stored procedures.
        If (proc = "#10" OrElse proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase)) AndAlso vals.Count > 0 Then
            Dim saved = {Eng.NoCount, Eng.FmtOnly, Eng.Browse}   ' SET inside sp_executesql ends with it
            res = Eng.Run(Convert.ToString(vals(0)), prm)
            Eng.NoCount = saved(0) : Eng.FmtOnly = saved(1) : Eng.Browse = saved(2)
        Else
            res = New List(Of Result) From {New Result With {.ErrorText = "Could not find stored procedure '" & proc & "'."}}
        End If
        Return Results(res, True)
    End Function

    Shared Function ReadValue(r As Rd) As Object
        Dim t = r.B()
        Select Case t
            Case &H1F : Return Nothing
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                r.B()
                Dim n = r.B()
                If n = 0 Then Return Nothing
                Select Case t
                    Case &H26 : Return If(n = 1, CLng(r.B()), If(n = 2, CLng(BitConverter.ToInt16(r.Take(2), 0)), If(n = 4, CLng(r.I32()), r.I64())))
                    Case &H68 : Return r.B() <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(r.Take(4), 0)), BitConverter.ToDouble(r.Take(8), 0))
                    Case &H6E : Return Fixed(If(n = 4, &H7A, &H3C), r)
                    Case &H6F : Return Fixed(If(n = 4, &H3A, &H3D), r)
                    Case Else : Return New Guid(r.Take(n))
                End Select
            Case &H6A, &H6C
                r.B() : r.B()
                Dim scale = r.B(), n = r.B()
                If n = 0 Then Return Nothing
                Dim sign = r.B(), mag = r.Take(n - 1)
                Dim w(3) As Integer
                For i = 0 To Math.Min(3, (n - 1) \ 4) - 1
                    w(i) = BitConverter.ToInt32(mag, i * 4)
                Next
                Return New Decimal(w(0), w(1), w(2), sign = 0, CByte(scale))
            Case &H28, &H29, &H2A, &H2B
                Dim scale = If(t = &H28, 0, r.B()), n = r.B()
                If n = 0 Then Return Nothing
                Dim tl = If(t = &H28, 0, If(scale <= 2, 3, If(scale <= 4, 4, 5)))
                Dim ticks = If(tl = 0, 0L, r.Uint(tl) * CLng(Math.Pow(10, 7 - scale)))
                Dim d = If(t = &H29, DateTime.MinValue, DateTime.MinValue.AddDays(r.Uint(3)))
                If t = &H2B Then r.Take(2)
                Return d.AddTicks(ticks)
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD
                Dim max = r.U16()
                If t <> &HA5 AndAlso t <> &HAD Then r.Take(5)
                Dim bytes() As Byte
                If max = &HFFFF Then
                    Dim total = r.I64()
                    If total = -1 Then Return Nothing
                    Dim ms As New MemoryStream
                    Do
                        Dim n = r.I32()
                        If n = 0 Then Exit Do
                        ms.Write(r.Take(n), 0, n)
                    Loop
                    bytes = ms.ToArray()
                Else
                    Dim n = r.U16()
                    If n = &HFFFF Then Return Nothing
                    bytes = r.Take(n)
                End If
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(bytes)
                ' varchar parameters are always decoded as Latin-1, and the collation bytes
                ' skipped above are ignored. SQL Server uses the code page of the parameter's
                ' collation.
                If t = &HA7 OrElse t = &HAF Then Return Encoding.GetEncoding(28591).GetString(bytes)
                Return bytes
        End Select
        ' A parameter of any other type throws, and Run's general catch then ends the session. SQL
        ' Server accepts such types.
        Throw New NotSupportedException("parameter type 0x" & t.ToString("X2"))
    End Function

    ' money and datetime values (MONEYN, DATETIMN)
    Shared Function Fixed(t As Integer, r As Rd) As Object
        Select Case t
            Case &H7A : Return CDec(r.I32()) / 10000D
            Case &H3C
                Dim hi As Long = r.I32(), lo As Long = r.Uint(4)
                Return CDec((hi << 32) Or lo) / 10000D
            Case &H3A
                Dim days = r.Uint(2), mins = r.Uint(2)
                Return TSql.Zero.AddDays(days).AddMinutes(mins)
            Case Else
                Dim days = r.I32(), ticks As Long = r.Uint(4)
                Return TSql.Zero.AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3))
        End Select
    End Function

    ' ---- results ----
    Function Results(res As List(Of Result), inProc As Boolean) As Buf
        Dim b As New Buf, failed = False
        For i = 0 To res.Count - 1
            Dim r = res(i), st = 0
            If r.ErrorText IsNot Nothing Then
                b.Token(&HAA, ErrorToken(r.ErrorText))
                st = 2 : failed = True
            ElseIf r.Cols IsNot Nothing Then
                WriteResultSet(b, r)
            End If
            If r.Count >= 0 Then st = st Or &H10
            If inProc OrElse i < res.Count - 1 Then st = st Or 1
            b.Bytes(Done(If(inProc, &HFF, &HFD), st, r.CurCmd, Math.Max(r.Count, 0)).S.ToArray())
        Next
        If inProc Then
            ' Only the return status follows the results; no RETURNVALUE tokens are written.
            ' Output parameters therefore never come back to the client as they would from SQL
            ' Server.
            b.B(&H79) : b.I32(If(failed, 1, 0))
            b.Bytes(Done(&HFE, If(failed, 2, 0), &HE0, 0).S.ToArray())
        ElseIf res.Count = 0 Then
            b.Bytes(Done(&HFD, 0, 0, 0).S.ToArray())
        End If
        Return b
    End Function

    Sub WriteResultSet(b As Buf, r As Result)
        b.B(&H81) : b.U16(r.Cols.Count)
        For Each c In r.Cols
            b.I32(0)
            b.U16(If(c.NotNull, 0, 1) Or If(c.BaseTable <> "", 8, 0) Or If(c.IsIdent, &H10, 0))   ' nullable, updatable, identity
            If IsFixed(c) Then   ' NOT NULL columns go as fixed-length types
                b.B(If(c.K = Kind.Bit, &H32, If(c.K = Kind.Flt, &H3E, If(c.K = Kind.Dtm, &H3D, (New Integer() {0, &H30, &H34, 0, &H38, 0, 0, 0, &H7F})(c.Size)))))
            Else
                Select Case c.K
                    Case Kind.Int : b.B(&H26) : b.B(c.Size)
                    Case Kind.Bit : b.B(&H68) : b.B(1)
                    Case Kind.Flt : b.B(&H6D) : b.B(8)
                    Case Kind.Dtm : b.B(&H6F) : b.B(8)
                    Case Kind.Dec : b.B(&H6A) : b.B(17) : b.B(Math.Min(38, c.Prec)) : b.B(c.Scale)
                    Case Kind.Str : b.B(&HE7) : b.U16(If(c.Size < 0, &HFFFF, c.Size * 2)) : b.Bytes(Collation)
                    Case Kind.Bin : b.B(&HA5) : b.U16(8000)
                End Select
            End If
            b.BVar(c.Name)
        Next
        If r.Browse Then
            Dim tables As New List(Of String)
            For Each c In r.Cols
                If c.BaseTable <> "" AndAlso Not tables.Contains(c.BaseTable) Then tables.Add(c.BaseTable)
            Next
            Dim t As New Buf
            For Each n In tables
                t.B(1) : t.UsVar(n)
            Next
            b.Token(&HA4, t)
            t = New Buf
            For i = 0 To r.Cols.Count - 1
                Dim c = r.Cols(i)
                t.B(i + 1) : t.B(tables.IndexOf(c.BaseTable) + 1)
                If c.BaseTable = "" Then
                    t.B(4)
                Else
                    Dim renamed = Not c.BaseCol.Equals(c.Name, StringComparison.Ordinal)
                    t.B(If(c.IsKey, 8, 0) Or If(renamed, &H20, 0))
                    If renamed Then t.BVar(c.BaseCol)
                End If
            Next
            b.Token(&HA5, t)
        End If
        For Each row In r.Rows
            b.B(&HD1)
            For i = 0 To row.Length - 1
                WriteValue(b, r.Cols(i), row(i))
            Next
        Next
    End Sub

    Shared Function IsFixed(c As Col) As Boolean
        Return c.NotNull AndAlso c.K <> Kind.Dec AndAlso c.K <> Kind.Str AndAlso c.K <> Kind.Bin
    End Function

    Shared Sub WriteValue(b As Buf, c As Col, v As Object)
        Dim fx = IsFixed(c)
        Dim inv = Globalization.CultureInfo.InvariantCulture
        If v Is Nothing OrElse IsDBNull(v) Then
            If c.K = Kind.Str AndAlso c.Size < 0 Then
                b.I64(-1)
            ElseIf c.K = Kind.Str OrElse c.K = Kind.Bin Then
                b.U16(&HFFFF)
            Else
                b.B(0)
            End If
            Return
        End If
        ' Values that SQLite stored but the column type cannot hold are sent without error. Text
        ' that is not a number goes as 0, and a bit is 1 for any text but "false", "0" or empty. A
        ' value TSql.ToDate cannot read, or a date before 1753, goes as TSql.Zero. SQL Server
        ' would have refused such values when they were stored.
        Select Case c.K
            Case Kind.Int
                Dim x As Long = 0
                If TypeOf v Is Boolean Then
                    x = If(CBool(v), 1, 0)
                ElseIf TypeOf v Is String Then
                    Dim d As Double
                    If Double.TryParse(CStr(v), Globalization.NumberStyles.Float, inv, d) Then x = CLng(Math.Truncate(d))
                Else
                    x = CLng(Math.Truncate(Convert.ToDecimal(v, inv)))
                End If
                If Not fx Then b.B(c.Size)
                b.Bytes(BitConverter.GetBytes(x).Take(c.Size).ToArray())
            Case Kind.Bit
                Dim s = TSql.AsText(v).ToLowerInvariant()
                If Not fx Then b.B(1)
                b.B(If(s = "true" OrElse (s <> "false" AndAlso s <> "0" AndAlso s <> ""), 1, 0))
            Case Kind.Flt
                Dim d As Double = 0
                Double.TryParse(TSql.AsText(v), Globalization.NumberStyles.Float, inv, d)
                If Not fx Then b.B(8)
                b.Bytes(BitConverter.GetBytes(d))
            Case Kind.Dtm
                Dim d = If(TSql.ToDate(v), TSql.Zero)
                If d.Year < 1753 Then d = TSql.Zero
                Dim ticks = CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                If Not fx Then b.B(8)
                b.I32(CInt((d.Date - TSql.Zero).TotalDays)) : b.I32(Math.Min(ticks, 25919999))
            Case Kind.Dec
                Dim d As Decimal = 0
                Decimal.TryParse(TSql.AsText(v), Globalization.NumberStyles.Float, inv, d)
                Dim m = Decimal.Truncate(Math.Abs(Math.Round(d, c.Scale)) * CDec(Math.Pow(10, c.Scale)))
                Dim bits = Decimal.GetBits(m)
                b.B(17) : b.B(If(d < 0, 0, 1)) : b.I32(bits(0)) : b.I32(bits(1)) : b.I32(bits(2)) : b.I32(0)
            Case Kind.Str
                Dim bytes = Encoding.Unicode.GetBytes(TSql.AsText(v))
                If c.Size < 0 Then
                    b.I64(bytes.Length)
                    If bytes.Length > 0 Then b.I32(bytes.Length) : b.Bytes(bytes)
                    b.I32(0)
                Else
                    b.U16(bytes.Length) : b.Bytes(bytes)
                End If
            Case Kind.Bin
                Dim bytes = If(TryCast(v, Byte()), Encoding.Unicode.GetBytes(TSql.AsText(v)))
                b.U16(bytes.Length) : b.Bytes(bytes)
        End Select
    End Sub
End Class
