' Tds.vb: part of a stand-in for SQL Server for RgCtrl (not SQL Server): the TDS listener and
' the part of the protocol Mono's System.Data.SqlClient needs (PRELOGIN without encryption,
' LOGIN7 with SQL login, SQL batches, RPC for sp_executesql and stored procedures, result sets,
' DONE counts, return status, errors, attention), and the program entry.
' Build: dotnet build stubs/SqlServer/SqlServer.vbproj
' Start: mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe [port=1433] [dataDir=data]
'        [schema=src/RgCtrlDB.sql] [kenNetV=stubs/KenNetV.sql]   (paths relative to the current folder)
' A missing <dataDir>/<name>.db is created from its script: RgCtrlDB and RgCtrlDB2 from the schema
' script, KenNetV from the KenNetV script. "listening on" on stdout means the databases are ready.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Globalization
Imports Mono.Data.Sqlite

''' <summary>
''' Main registers SQLite functions, opens each database that has a script, then accepts loopback
''' TCP clients and starts a background thread running TdsConn for each one. TdsConn reads TDS
''' messages and handles PRELOGIN, LOGIN7, SQL batches, RPC and attention. It runs batches and RPCs
''' through Interp under the shared Db.Lk lock. Response tokens collect in B until Flush splits them
''' into packets of the negotiated size. Interp sends result sets and row counts back through the
''' Sink overrides Result and Done, which map stored values onto a few TDS column types.
''' </summary>
Public Module Program
    Public Sub Main(args() As String)
        Dim port = If(args.Length > 0, CInt(args(0)), 1433)
        Db.Dir = IO.Path.GetFullPath(If(args.Length > 1, args(1), "data"))
        Dim schema = If(args.Length > 2, args(2), "src/RgCtrlDB.sql")
        Dim ken = If(args.Length > 3, args(3), "stubs/KenNetV.sql")
        Directory.CreateDirectory(Db.Dir)
        For Each f In {GetType(FnNow), GetType(FnDt), GetType(FnRound), GetType(CollTsql), GetType(FnDts), GetType(FnStr), GetType(FnRight), GetType(FnReplicate), GetType(FnDateAdd), GetType(FnDateDiff)}
            SqliteFunction.RegisterFunction(f)
        Next
        For Each kv In {New KeyValuePair(Of String, String)("RgCtrlDB", schema), New KeyValuePair(Of String, String)("RgCtrlDB2", schema), New KeyValuePair(Of String, String)("KenNetV", ken)}
            If File.Exists(kv.Value) Then
                Db.Scripts(kv.Key) = IO.Path.GetFullPath(kv.Value)
            Else
                Console.Error.WriteLine("warning: script " & kv.Value & " for " & kv.Key & " not found")
            End If
        Next
        SyncLock Db.Lk
            For Each n In Db.Scripts.Keys.ToList() : Db.Open(n) : Next
        End SyncLock
        ' The listener binds only to loopback, unlike SQL Server, which can listen on every
        ' interface.
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & Db.Dir)
        Do
            Dim c = l.AcceptTcpClient()
            Dim t As New Thread(AddressOf New TdsConn(c).Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module

Public Class TdsConn : Inherits Sink
    Private Cl As TcpClient
    Private S As NetworkStream
    Private PacketSize As Integer = 4096
    Private B As New MemoryStream
    Private Db As Db
    Private NoCount As Boolean
    Private LastDone As Long = -1
    Private Shared ReadOnly Coll As Byte() = {&H11, &H4, &HD0, &H0, &H0} ' Japanese LCID 0x0411, case-insensitive
    Private Const ServerName = "RGCTRL-STANDIN"

    Public Sub New(c As TcpClient)
        Cl = c : S = c.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim typ As Byte
                Dim msg = ReadMsg(typ)
                If msg Is Nothing Then Exit Do
                Select Case typ
                    Case &H12 : Prelogin()
                    Case &H10 : Login(msg)
                    Case &H1, &H3
                        ' One shared lock serializes every batch and RPC across all connections,
                        ' unlike SQL Server, which runs sessions concurrently.
                        SyncLock Db.Lk
                            If typ = 1 Then Batch(msg) Else Rpc(msg)
                        End SyncLock
                    ' Attention is acknowledged only after the earlier request has already
                    ' finished, because requests run synchronously on this thread; SQL Server can
                    ' cancel a request while it is running.
                    Case &H6 : Done(&HFD, &H20, 0, 0) : Flush()
                    Case Else : Done(&HFD, 0, 0, 0) : Flush()
                End Select
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection error: " & ex.ToString())
        Finally
            Cl.Close()
        End Try
    End Sub

    Private Function ReadN(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Dim o = 0
        While o < n
            Dim k = S.Read(r, o, n - o)
            If k <= 0 Then Return Nothing
            o += k
        End While
        Return r
    End Function

    Private Function ReadMsg(ByRef typ As Byte) As Byte()
        Dim m As New MemoryStream
        Do
            Dim h = ReadN(8)
            If h Is Nothing Then Return Nothing
            typ = h(0)
            ' A reset-connection packet restores only NOCOUNT here, whereas SQL Server resets the
            ' whole session state.
            If (h(1) And 8) <> 0 Then NoCount = False ' pooled connection reset: session options back to defaults
            Dim len = (CInt(h(2)) << 8) Or h(3)
            If len > 8 Then
                Dim p = ReadN(len - 8)
                If p Is Nothing Then Return Nothing
                m.Write(p, 0, p.Length)
            End If
            If (h(1) And 1) <> 0 Then Return m.ToArray()
        Loop
    End Function

    Private Sub Flush()
        Dim data = B.ToArray()
        B.SetLength(0) : LastDone = -1
        Dim max = PacketSize - 8, o = 0, id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - o)
            Dim h As Byte() = {4, If(o + n >= data.Length, CByte(1), CByte(0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, id, 0}
            S.Write(h, 0, 8)
            S.Write(data, o, n)
            o += n : id = CByte((id + 1) And 255)
        Loop While o < data.Length
        S.Flush()
    End Sub

    Private Sub W1(v As Integer)
        B.WriteByte(CByte(v And 255))
    End Sub
    Private Sub W2(v As Integer)
        W1(v) : W1(v >> 8)
    End Sub
    Private Sub W4(v As Integer)
        Dim x = BitConverter.GetBytes(v) : B.Write(x, 0, 4)
    End Sub
    Private Sub W8(v As Long)
        Dim x = BitConverter.GetBytes(v) : B.Write(x, 0, 8)
    End Sub
    Private Sub WB(x As Byte())
        B.Write(x, 0, x.Length)
    End Sub
    Private Sub BVar(s As String)
        W1(s.Length) : WB(Encoding.Unicode.GetBytes(s))
    End Sub
    Private Sub USVar(s As String)
        W2(s.Length) : WB(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Overloads Sub Done(tok As Integer, status As Integer, cur As Integer, n As Long)
        W1(tok) : LastDone = B.Position : W2(status) : W2(cur) : W8(n)
    End Sub

    Private Sub ErrTok(num As Integer, cls As Integer, msg As String, proc As String)
        W1(&HAA)
        W2(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + ServerName.Length * 2 + 1 + proc.Length * 2 + 4)
        ' State and line number are always sent as 1, unlike SQL Server, which reports the actual
        ' values.
        W4(num) : W1(1) : W1(cls) : USVar(msg) : BVar(ServerName) : BVar(proc) : W4(1)
    End Sub

    Private Sub ErrOf(ex As Exception, proc As String)
        Dim se = TryCast(ex, SqlErr)
        If se IsNot Nothing Then
            ErrTok(se.Number, se.Cls, se.Message, proc)
        Else
            Console.Error.WriteLine(ex.ToString())
            ErrTok(50000, 16, ex.Message, proc)
        End If
    End Sub

    Private Sub EnvChange(typ As Integer, nv As String, ov As String)
        W1(&HE3) : W2(3 + nv.Length * 2 + ov.Length * 2) : W1(typ) : BVar(nv) : BVar(ov)
    End Sub

    Private Sub Prelogin()
        ' options: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS; then their data
        Dim hdr As New List(Of Byte)
        ' Encryption option value 2 reports that encryption is not supported, so no TLS handshake
        ' follows, unlike SQL Server, which can encrypt the connection.
        Dim data As Byte()() = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim off = data.Length * 5 + 1
        For k = 0 To data.Length - 1
            hdr.AddRange({CByte(k), CByte(off >> 8), CByte(off And 255), 0, CByte(data(k).Length)})
            off += data(k).Length
        Next
        hdr.Add(&HFF)
        WB(hdr.ToArray())
        For Each d In data : WB(d) : Next
        Flush()
    End Sub

    Private Sub Login(m As Byte())
        ' The user name and password in LOGIN7 are never read, so any login succeeds, unlike SQL
        ' Server, which authenticates it. An empty database name falls back to RgCtrlDB instead of
        ' the login's default database.
        Dim ver = BitConverter.ToUInt32(m, 4)
        Dim ps = BitConverter.ToInt32(m, 8)
        Dim o = BitConverter.ToUInt16(m, 68), l = BitConverter.ToUInt16(m, 70)
        Dim dbName = Encoding.Unicode.GetString(m, o, l * 2)
        If dbName = "" Then dbName = "RgCtrlDB"
        SyncLock Db.Lk
            Db = Db.Open(dbName)
        End SyncLock
        If Db Is Nothing Then
            ErrTok(4060, 11, "Cannot open database """ & dbName & """ requested by the login. The login failed.", "")
            Done(&HFD, 2, 0, 0) : Flush()
            Return
        End If
        EnvChange(1, Db.Name, "master")
        W1(&HE3) : W2(8) : W1(7) : W1(5) : WB(Coll) : W1(0)
        If ps >= 512 AndAlso ps <= 32767 Then PacketSize = ps
        EnvChange(4, PacketSize.ToString(), "4096")
        Dim prog = "SQL Server stand-in"
        W1(&HAD) : W2(1 + 4 + 1 + prog.Length * 2 + 4) : W1(1)
        ' LOGINACK echoes the client's TDS version back, where SQL Server answers with the version
        ' it agrees to.
        W1(CInt(ver >> 24)) : W1(CInt((ver >> 16) And 255)) : W1(CInt((ver >> 8) And 255)) : W1(CInt(ver And 255))
        BVar(prog) : W1(11) : W1(0) : W1(0) : W1(0)
        Done(&HFD, 0, 0, 0)
        Flush()
    End Sub

    Private Sub Finish()
        If LastDone >= 0 AndAlso LastDone + 12 = B.Length Then
            B.Position = LastDone
            Dim st = B.ReadByte()
            B.Position = LastDone : W1(st And Not 1)
            B.Position = B.Length
        Else
            Done(&HFD, 0, 0, 0)
        End If
        Flush()
    End Sub

    Private Sub Batch(m As Byte())
        Dim off = BitConverter.ToInt32(m, 0)
        Dim sql = Encoding.Unicode.GetString(m, off, m.Length - off)
        Try
            Dim it As New Interp(Db, Me) With {.NoCount = NoCount}
            it.RunBatch(sql)
            NoCount = it.NoCount
        Catch ex As Exception
            ErrOf(ex, "")
            Done(&HFD, 2, 0, 0)
        End Try
        Finish()
    End Sub

    Private Sub Rpc(m As Byte())
        Dim off = BitConverter.ToInt32(m, 0)
        Dim nl = BitConverter.ToUInt16(m, off) : off += 2
        Dim name As String
        If nl = &HFFFF Then
            Dim id = BitConverter.ToUInt16(m, off) : off += 2
            ' Only procedure id 10 is mapped to its name; any other well-known id becomes "sp_"
            ' followed by the number, unlike SQL Server, which resolves them all.
            name = If(id = 10, "sp_executesql", "sp_" & id)
        Else
            name = Encoding.Unicode.GetString(m, off, nl * 2) : off += nl * 2
        End If
        off += 2
        Dim args As New List(Of KeyValuePair(Of String, Object)), types As New List(Of String)
        Try
            While off < m.Length AndAlso m(off) <> &H80 AndAlso m(off) <> &HFF
                Dim pl = m(off) : off += 1
                Dim pn = Encoding.Unicode.GetString(m, off, pl * 2) : off += pl * 2
                off += 1 ' status flags
                Dim typ As String = Nothing
                Dim v = ReadParam(m, off, typ)
                args.Add(New KeyValuePair(Of String, Object)(pn, v)) : types.Add(typ)
            End While
            Dim it As New Interp(Db, Me) With {.NoCount = NoCount, .InProc = True}
            Dim ret = 0
            If name.ToLowerInvariant() = "sp_executesql" Then
                ' The parameter declaration string in argument 1 is ignored and values are bound
                ' by their wire types, whereas SQL Server parses that declaration.
                For k = 2 To args.Count - 1 : it.SetVar(args(k).Key, types(k), args(k).Value) : Next
                it.RunBatch(CStr(args(0).Value))
            Else
                ret = it.Call_(Db.GetProc(name), args)
            End If
            W1(&H79) : W4(ret)
            Done(&HFE, 0, 0, 0)
        Catch ex As Exception
            ErrOf(ex, If(name.StartsWith("sp_"), "", name))
            Done(&HFE, 2, 0, 0)
        End Try
        Flush()
    End Sub

    Private Shared Encs As New Dictionary(Of Integer, Encoding)

    Private Shared Function EncOf(m As Byte(), o As Integer) As Encoding
        Dim lcid = m(o) Or (CInt(m(o + 1)) << 8) Or ((CInt(m(o + 2)) And 15) << 16)
        Dim e As Encoding = Nothing
        If Not Encs.TryGetValue(lcid, e) Then
            Try
                e = Encoding.GetEncoding(New CultureInfo(lcid).TextInfo.ANSICodePage)
            Catch
                e = Encoding.GetEncoding(1252)
            End Try
            Encs(lcid) = e
        End If
        Return e
    End Function

    ''' Reads one RPC parameter's TYPE_INFO and value; typ gets a T-SQL type name.
    Private Shared Function ReadParam(m As Byte(), ByRef o As Integer, ByRef typ As String) As Object
        Dim t = m(o) : o += 1
        Dim len As Integer
        Select Case t
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3D, &H3A, &H3C, &H7A, &H1F
                len = If(t = &H30 OrElse t = &H32, 1, If(t = &H34, 2, If(t = &H38 OrElse t = &H3B OrElse t = &H3A OrElse t = &H7A, 4, If(t = &H1F, 0, 8))))
                Dim tt As Byte = If(t = &H30 OrElse t = &H34 OrElse t = &H38 OrElse t = &H7F, &H26, If(t = &H32, &H68, If(t = &H3B OrElse t = &H3E, &H6D, If(t = &H3C OrElse t = &H7A, &H6E, &H6F))))
                Dim v = Fixed(tt, m, o, len, typ)
                o += len
                Return v
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                o += 1 : len = m(o) : o += 1
                Dim v = If(len = 0, DBNull.Value, Fixed(t, m, o, len, typ))
                If len = 0 Then Fixed(t, m, o, 0, typ)
                o += len
                Return v
            Case &H6A, &H6C
                Dim scale = m(o + 2) : o += 3
                len = m(o) : o += 1
                typ = "float"
                If len = 0 Then Return DBNull.Value
                Dim mag As Decimal = 0
                For k = len - 1 To 1 Step -1 : mag = mag * 256 + m(o + k) : Next
                Dim r = CDbl(mag) / Math.Pow(10, scale) * If(m(o) = 1, 1, -1)
                o += len
                Return r
            Case &H28
                typ = "date"
                len = m(o) : o += 1
                If len = 0 Then Return DBNull.Value
                Dim days = m(o) Or (CInt(m(o + 1)) << 8) Or (CInt(m(o + 2)) << 16)
                o += len
                Return New DateTime(1, 1, 1).AddDays(days)
            Case &H29, &H2A, &H2B
                Dim scale = m(o) : o += 1
                len = m(o) : o += 1
                typ = "datetime"
                If len = 0 Then Return DBNull.Value
                Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim ticks As Long = 0
                For k = tl - 1 To 0 Step -1 : ticks = ticks * 256 + m(o + k) : Next
                ticks *= CLng(Math.Pow(10, 7 - scale))
                Dim r As DateTime
                If t = &H29 Then
                    r = New DateTime(1900, 1, 1).AddTicks(ticks)
                Else
                    Dim days = m(o + tl) Or (CInt(m(o + tl + 1)) << 8) Or (CInt(m(o + tl + 2)) << 16)
                    r = New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks)
                End If
                o += len
                Return r
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maxl = BitConverter.ToUInt16(m, o) : o += 2
                Dim isChar = t <> &HA5 AndAlso t <> &HAD
                Dim enc As Encoding = If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, Nothing)
                If isChar AndAlso enc Is Nothing Then enc = EncOf(m, o)
                If isChar Then o += 5
                typ = If(Not isChar, "varbinary", If(t = &HAF, "char", If(t = &HEF, "nchar", If(t = &HE7, "nvarchar", "varchar"))))
                Dim data As Byte()
                If maxl = &HFFFF Then
                    Dim total = BitConverter.ToUInt64(m, o) : o += 8
                    If total = ULong.MaxValue Then Return DBNull.Value
                    Dim ms As New MemoryStream
                    Do
                        Dim cl = BitConverter.ToInt32(m, o) : o += 4
                        If cl = 0 Then Exit Do
                        ms.Write(m, o, cl) : o += cl
                    Loop
                    data = ms.ToArray()
                Else
                    len = BitConverter.ToUInt16(m, o) : o += 2
                    If len = &HFFFF Then Return DBNull.Value
                    data = New Byte(len - 1) {}
                    Array.Copy(m, o, data, 0, len) : o += len
                End If
                If Not isChar Then Return data
                Return enc.GetString(data)
            Case &H23, &H63, &H22
                o += 4
                Dim enc As Encoding = If(t = &H63, Encoding.Unicode, Nothing)
                If t = &H23 Then enc = EncOf(m, o)
                If t <> &H22 Then o += 5
                typ = If(t = &H63, "ntext", If(t = &H23, "text", "image"))
                len = BitConverter.ToInt32(m, o) : o += 4
                If len = -1 Then Return DBNull.Value
                Dim data = New Byte(len - 1) {}
                Array.Copy(m, o, data, 0, len) : o += len
                If t = &H22 Then Return data
                Return enc.GetString(data)
            Case Else
                Throw New SqlErr(8016, "The incoming RPC parameter type 0x" & t.ToString("X2") & " is not served by this stand-in.")
        End Select
    End Function

    Private Shared Function Fixed(t As Byte, m As Byte(), o As Integer, len As Integer, ByRef typ As String) As Object
        Select Case t
            Case &H26
                typ = If(len = 1, "tinyint", If(len = 2, "smallint", If(len = 8, "bigint", "int")))
                If len = 0 Then Return DBNull.Value
                Return If(len = 1, CLng(m(o)), If(len = 2, CLng(BitConverter.ToInt16(m, o)), If(len = 4, CLng(BitConverter.ToInt32(m, o)), BitConverter.ToInt64(m, o))))
            Case &H68
                typ = "bit"
                If len = 0 Then Return DBNull.Value
                Return CLng(If(m(o) <> 0, 1, 0))
            Case &H6D
                typ = "float"
                If len = 0 Then Return DBNull.Value
                Return If(len = 4, CDbl(BitConverter.ToSingle(m, o)), BitConverter.ToDouble(m, o))
            Case &H6E
                typ = "money"
                If len = 0 Then Return DBNull.Value
                If len = 4 Then Return BitConverter.ToInt32(m, o) / 10000.0
                Return ((CLng(BitConverter.ToInt32(m, o)) << 32) Or BitConverter.ToUInt32(m, o + 4)) / 10000.0
            Case &H6F
                typ = If(len = 4, "smalldatetime", "datetime")
                If len = 0 Then Return DBNull.Value
                If len = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(m, o)).AddMinutes(BitConverter.ToUInt16(m, o + 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(m, o)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(m, o + 4) / 0.3))
            Case Else
                typ = "varchar"
                If len = 0 Then Return DBNull.Value
                Dim g(15) As Byte
                Array.Copy(m, o, g, 0, 16)
                Return New Guid(g).ToString()
        End Select
    End Function

    ' ---- results ----
    Private Enum CK
        I1
        I2
        I4
        I8
        Bit
        Flt
        Dt
        NVar
        NMax
    End Enum

    Private Shared ReadOnly DateRx As New System.Text.RegularExpressions.Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$")

    Private Shared Function KindOf(decl As String, rows As List(Of Object()), i As Integer) As CK
        Dim b = BaseType(decl)
        Select Case b
            Case "int", "integer" : Return CK.I4
            Case "smallint" : Return CK.I2
            Case "tinyint" : Return CK.I1
            Case "bigint" : Return CK.I8
            Case "bit" : Return CK.Bit
            Case "float", "real", "double", "money", "smallmoney", "decimal", "numeric" : Return CK.Flt
            Case "datetime", "smalldatetime", "date", "datetime2" : Return CK.Dt
            Case "ntext" : Return CK.NMax
        End Select
        If b.Contains("char") Then
            Return If(rows.Any(Function(r) TypeOf r(i) Is String AndAlso CStr(r(i)).Length > 4000), CK.NMax, CK.NVar)
        End If
        Dim vals = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
        If vals.Count = 0 Then Return CK.NVar
        If vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Boolean) Then
            Return If(vals.All(Function(v) Convert.ToInt64(v) >= Integer.MinValue AndAlso Convert.ToInt64(v) <= Integer.MaxValue), CK.I4, CK.I8)
        End If
        If vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single) Then Return CK.Flt
        If vals.All(Function(v) TypeOf v Is DateTime OrElse (TypeOf v Is String AndAlso DateRx.IsMatch(CStr(v)))) Then Return CK.Dt
        Return If(vals.Any(Function(v) TypeOf v Is String AndAlso CStr(v).Length > 4000), CK.NMax, CK.NVar)
    End Function

    Public Overrides Sub Result(names As List(Of String), decls As List(Of String), rows As List(Of Object()))
        Dim ks = Enumerable.Range(0, names.Count).Select(Function(i) KindOf(decls(i), rows, i)).ToList()
        W1(&H81) : W2(names.Count)
        For i = 0 To names.Count - 1
            ' Every column is flagged nullable, and declared types are narrowed to int, bit,
            ' float, datetime and nvarchar. As a result, decimal, money, char and date columns
            ' come back with other types than SQL Server would send.
            W4(0) : W2(&H9)
            Select Case ks(i)
                Case CK.I1 : W1(&H26) : W1(1)
                Case CK.I2 : W1(&H26) : W1(2)
                Case CK.I4 : W1(&H26) : W1(4)
                Case CK.I8 : W1(&H26) : W1(8)
                Case CK.Bit : W1(&H68) : W1(1)
                Case CK.Flt : W1(&H6D) : W1(8)
                Case CK.Dt : W1(&H6F) : W1(8)
                Case CK.NVar : W1(&HE7) : W2(8000) : WB(Coll)
                Case CK.NMax : W1(&HE7) : W2(&HFFFF) : WB(Coll)
            End Select
            Dim nm = If(names(i), "")
            If nm.Length > 128 Then nm = nm.Substring(0, 128)
            BVar(nm)
        Next
        For Each r In rows
            W1(&HD1)
            For i = 0 To names.Count - 1
                WVal(ks(i), r(i))
            Next
        Next
    End Sub

    Private Sub WVal(k As CK, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case k
            Case CK.I1, CK.I2, CK.I4, CK.I8, CK.Bit
                Dim n As Long
                Try
                    ' A value that will not convert to a number is sent as NULL instead of raising
                    ' a conversion error as SQL Server does.
                    If Not isNull Then n = CLng(Math.Truncate(Convert.ToDouble(v, CultureInfo.InvariantCulture)))
                Catch
                    isNull = True
                End Try
                If isNull Then W1(0) : Return
                Select Case k
                    Case CK.I1 : W1(1) : W1(CInt(n And 255))
                    Case CK.I2 : W1(2) : W2(CInt(n And &HFFFF))
                    Case CK.I4 : W1(4) : W4(CInt(Math.Max(Math.Min(n, Integer.MaxValue), Integer.MinValue)))
                    Case CK.I8 : W1(8) : W8(n)
                    Case CK.Bit : W1(1) : W1(If(n <> 0, 1, 0))
                End Select
            Case CK.Flt
                Dim d As Double
                Try
                    If Not isNull Then d = Convert.ToDouble(v, CultureInfo.InvariantCulture)
                Catch
                    isNull = True
                End Try
                If isNull Then W1(0) Else W1(8) : WB(BitConverter.GetBytes(d))
            Case CK.Dt
                Dim d = If(isNull, Nothing, ToDate(v))
                If Not d.HasValue Then W1(0) : Return
                W1(8) : W4(CInt((d.Value.Date - New DateTime(1900, 1, 1)).TotalDays))
                W4(CInt(Math.Round(d.Value.TimeOfDay.TotalMilliseconds * 0.3)))
            Case CK.NVar, CK.NMax
                If isNull Then
                    If k = CK.NVar Then W2(&HFFFF) Else W8(-1)
                    Return
                End If
                Dim s As String
                If TypeOf v Is DateTime Then
                    s = Canon(v).ToString()
                ElseIf TypeOf v Is Double Then
                    s = CDbl(v).ToString("R", CultureInfo.InvariantCulture)
                ElseIf TypeOf v Is Byte() Then
                    s = Encoding.UTF8.GetString(CType(v, Byte()))
                Else
                    s = Convert.ToString(v, CultureInfo.InvariantCulture)
                End If
                Dim x = Encoding.Unicode.GetBytes(s)
                If k = CK.NVar Then
                    W2(x.Length) : WB(x)
                Else
                    W8(x.Length)
                    If x.Length > 0 Then W4(x.Length) : WB(x)
                    W4(0)
                End If
        End Select
    End Sub

    Public Overloads Overrides Sub Done(inProc As Boolean, counted As Boolean, curCmd As Integer, n As Long)
        Done(If(inProc, &HFF, &HFD), 1 Or If(counted, &H10, 0), curCmd, If(counted, n, 0))
    End Sub
End Class
