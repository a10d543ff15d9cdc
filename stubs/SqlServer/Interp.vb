' Interp.vb: part of a stand-in for SQL Server for RgCtrl (not SQL Server): the database files
' (one SQLite file per database name), a parser for the T-SQL statements of batches and stored
' procedures (DECLARE/SET/SELECT @v/IF/ELSE/BEGIN/END/RETURN/EXEC(...)/CREATE TABLE/PROCEDURE),
' and the interpreter that runs them, handing each plain statement to SQLite.
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Public Class SqlErr : Inherits Exception
    Public Number As Integer, Cls As Byte
    Public Sub New(num As Integer, msg As String, Optional cls As Byte = 16)
        MyBase.New(msg)
        Number = num : Me.Cls = cls
    End Sub
End Class

Public Class Db
    Public Shared Dir As String
    Public Shared Scripts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public Shared All As New Dictionary(Of String, Db)(StringComparer.OrdinalIgnoreCase)
    Public Shared ReadOnly Lk As New Object
    Public Name, FilePath As String
    Public Conn As SqliteConnection
    Private _strCols As HashSet(Of String)
    Private Procs As New Dictionary(Of String, ProcDef)(StringComparer.OrdinalIgnoreCase)
    Private Attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    ''' The database of that name, created from its script when its file is missing; Nothing if unknown.
    Public Shared Function Open(name As String) As Db
        Dim d As Db = Nothing
        If All.TryGetValue(name, d) Then Return d
        Dim key = Scripts.Keys.FirstOrDefault(Function(k) String.Equals(k, name, StringComparison.OrdinalIgnoreCase))
        If key IsNot Nothing Then name = key
        Dim path = IO.Path.Combine(Dir, name & ".db")
        Dim isNew = Not File.Exists(path)
        If isNew AndAlso key Is Nothing Then Return Nothing
        d = New Db With {.Name = name, .FilePath = path}
        d.Conn = New SqliteConnection("Data Source=" & path & ";Version=3;")
        d.Conn.Open()
        All(name) = d
        d.Exec("CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY, src TEXT)")
        If isNew Then
            Console.WriteLine("creating database " & name & " from " & Scripts(name))
            Dim batch As New StringBuilder
            For Each line In File.ReadAllLines(Scripts(name), Encoding.UTF8).Concat({"GO"})
                If line.Trim().ToUpperInvariant() = "GO" Then
                    Try
                        If batch.ToString().Trim() <> "" Then
                            Dim it As New Interp(d, Nothing)
                            it.RunBatch(batch.ToString())
                        End If
                    Catch ex As Exception
                        Console.Error.WriteLine(name & " script error: " & ex.Message & vbLf & batch.ToString().Trim().Split({vbLf}, StringSplitOptions.None)(0))
                    End Try
                    batch.Clear()
                Else
                    batch.AppendLine(line)
                End If
            Next
        End If
        Return d
    End Function

    Public Function Exec(sql As String) As Integer
        Using c As New SqliteCommand(sql, Conn)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    ''' Names of character-typed columns (for telling string + from numeric +).
    Public ReadOnly Property StrCols As HashSet(Of String)
        Get
            If _strCols Is Nothing Then
                _strCols = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Dim tabs As New List(Of String)
                Using c As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table'", Conn), r = c.ExecuteReader()
                    While r.Read() : tabs.Add(r.GetString(0)) : End While
                End Using
                For Each t In tabs
                    Using c As New SqliteCommand("PRAGMA table_info(" & QI(t) & ")", Conn), r = c.ExecuteReader()
                        While r.Read()
                            If IsStrType(Convert.ToString(r("type"))) Then _strCols.Add(Convert.ToString(r("name")))
                        End While
                    End Using
                Next
            End If
            Return _strCols
        End Get
    End Property

    Public Sub Invalidate()
        _strCols = Nothing
        Procs.Clear()
    End Sub

    Public Sub Attach(other As String)
        If Attached.Contains(other) Then Return
        Dim o = Db.Open(other)
        If o Is Nothing Then Throw New SqlErr(911, "Database '" & other & "' does not exist.")
        Exec("ATTACH DATABASE " & Q(o.FilePath) & " AS " & QI(other))
        Attached.Add(other)
    End Sub

    Public Function GetProc(name As String) As ProcDef
        Dim t = Tokenize(name)
        name = If(t.Count > 0, t(t.Count - 1).S, name)
        Dim p As ProcDef = Nothing
        If Procs.TryGetValue(name, p) Then Return p
        Using c As New SqliteCommand("SELECT src FROM __procs WHERE name = @n COLLATE NOCASE", Conn)
            c.Parameters.AddWithValue("@n", name)
            Dim src = c.ExecuteScalar()
            If src Is Nothing OrElse TypeOf src Is DBNull Then Throw New SqlErr(2812, "Could not find stored procedure '" & name & "'.")
            p = ProcDef.Parse(CStr(src))
        End Using
        Procs(name) = p
        Return p
    End Function
End Class

Public Class Stmt
    Public Kind As String
    Public Toks As New List(Of Tok)
    Public Body As New List(Of Stmt)
    Public Then1, Else1 As Stmt
    Public Names As New List(Of String), Types As New List(Of String)
    Public Exprs As New List(Of List(Of Tok))
    Public Flag As Boolean
    Public Text As String
End Class

Public Class ProcDef
    Public Name As String
    Public PNames As New List(Of String), PTypes As New List(Of String), PDefaults As New List(Of Object)
    Public Body As List(Of Stmt)

    Public Shared Function Parse(src As String) As ProcDef
        Dim t = Tokenize(src)
        Dim p As New Parser(t, src)
        Dim d As New ProcDef
        Dim i = 2
        While i + 1 < t.Count AndAlso t(i + 1).IsOp(".") : i += 2 : End While
        d.Name = t(i).S : i += 1
        If i < t.Count AndAlso t(i).IsOp("(") Then i += 1
        While i < t.Count AndAlso t(i).K = TK.Var
            d.PNames.Add(t(i).S) : i += 1
            If t(i).Up() = "AS" Then i += 1
            Dim ty = t(i).S : i += 1
            If i < t.Count AndAlso t(i).IsOp("(") Then
                Dim e = Close(t, i)
                ty &= "(" & String.Join("", t.GetRange(i + 1, e - i - 1).Select(Function(x) x.S)) & ")"
                i = e + 1
            End If
            d.PTypes.Add(ty)
            Dim def As Object = Nothing
            If t(i).IsOp("=") Then
                i += 1
                Dim neg = False
                If t(i).IsOp("-") Then neg = True : i += 1
                Select Case t(i).K
                    Case TK.Str : def = t(i).S
                    Case TK.Num : def = Double.Parse(If(neg, "-", "") & t(i).S, Globalization.CultureInfo.InvariantCulture)
                    Case Else : def = DBNull.Value
                End Select
                i += 1
            End If
            d.PDefaults.Add(def)
            While i < t.Count AndAlso (t(i).Up() = "OUTPUT" OrElse t(i).Up() = "OUT" OrElse t(i).Up() = "READONLY" OrElse t(i).Up() = "VARYING") : i += 1 : End While
            If i < t.Count AndAlso t(i).IsOp(",") Then i += 1
        End While
        While i < t.Count AndAlso t(i).Up() <> "AS" : i += 1 : End While
        p.P = i + 1
        d.Body = p.ParseAll()
        Return d
    End Function
End Class

Public Class Parser
    Private T As List(Of Tok)
    Private Src As String
    Public P As Integer
    Private Shared ReadOnly Starts As New HashSet(Of String) From {"SELECT", "INSERT", "UPDATE", "DELETE", "DECLARE", "SET", "IF", "ELSE", "BEGIN", "END", "RETURN", "EXEC", "EXECUTE", "TRUNCATE", "CREATE", "PRINT", "WHILE", "COMMIT", "ROLLBACK"}

    Public Sub New(toks As List(Of Tok), src As String)
        T = toks : Me.Src = src
    End Sub

    Public Function ParseAll() As List(Of Stmt)
        Dim r As New List(Of Stmt)
        Do
            While P < T.Count AndAlso T(P).IsOp(";") : P += 1 : End While
            If P >= T.Count Then Exit Do
            r.Add(ParseOne())
        Loop
        Return r
    End Function

    Private Function Up(i As Integer) As String
        Return If(i < T.Count, T(i).Up(), "")
    End Function

    ''' End (exclusive) of the statement or expression beginning at st whose first keyword is kw.
    Private Function EndOf(st As Integer, kw As String, Optional comma As Boolean = False) As Integer
        Dim d = 0, cd = 0, seenSel = (kw = "SELECT"), seenSet = False
        For j = st To T.Count - 1
            Dim tk = T(j)
            If tk.IsOp("(") Then d += 1 : Continue For
            If tk.IsOp(")") Then
                If d = 0 Then Return j
                d -= 1 : Continue For
            End If
            If d > 0 Then Continue For
            If tk.IsOp(";") OrElse (comma AndAlso tk.IsOp(",")) Then Return j
            Dim u = tk.Up()
            If u = "CASE" Then cd += 1 : Continue For
            If cd > 0 AndAlso u = "END" Then cd -= 1 : Continue For
            If cd > 0 AndAlso u = "ELSE" Then Continue For
            If j = st OrElse Not Starts.Contains(u) Then Continue For
            Dim pu = T(j - 1).Up()
            If u = "SELECT" Then
                If kw = "INSERT" AndAlso Not seenSel Then seenSel = True : Continue For
                If pu = "UNION" OrElse pu = "ALL" OrElse pu = "EXCEPT" OrElse pu = "INTERSECT" Then Continue For
            End If
            If u = "SET" AndAlso kw = "UPDATE" AndAlso Not seenSet Then seenSet = True : Continue For
            If (u = "DELETE" OrElse u = "UPDATE") AndAlso pu = "ON" AndAlso kw = "CREATE" Then Continue For
            Return j
        Next
        Return T.Count
    End Function

    Private Function Slice(a As Integer, b As Integer) As List(Of Tok)
        Return T.GetRange(a, Math.Max(0, b - a))
    End Function

    Private Function TypeAt() As String
        Dim ty = T(P).S : P += 1
        If P < T.Count AndAlso T(P).IsOp("(") Then
            Dim e = Close(T, P)
            ty &= "(" & String.Join("", Slice(P + 1, e).Select(Function(x) x.S)) & ")"
            P = e + 1
        End If
        Return ty
    End Function

    Public Function ParseOne() As Stmt
        Dim s As New Stmt
        Dim u = T(P).Up()
        Dim e As Integer
        Select Case u
            Case "BEGIN"
                If Up(P + 1) = "TRAN" OrElse Up(P + 1) = "TRANSACTION" Then
                    ' BEGIN TRAN and BEGIN TRANSACTION are parsed as no-ops, and no transaction is
                    ' begun. SQL Server opens a transaction here.
                    s.Kind = "NOP" : P = EndOf(P + 1, "")
                    Return s
                End If
                s.Kind = "BLOCK" : P += 1
                Do
                    While P < T.Count AndAlso T(P).IsOp(";") : P += 1 : End While
                    If P >= T.Count Then Throw New SqlErr(102, "Incorrect syntax near the end: END expected.", 15)
                    If Up(P) = "END" Then P += 1 : Exit Do
                    s.Body.Add(ParseOne())
                Loop
            Case "IF"
                s.Kind = "IF"
                e = EndOf(P + 1, "")
                s.Toks = Slice(P + 1, e) : P = e
                s.Then1 = ParseOne()
                While P < T.Count AndAlso T(P).IsOp(";") : P += 1 : End While
                If Up(P) = "ELSE" Then P += 1 : s.Else1 = ParseOne()
            Case "WHILE"
                s.Kind = "WHILE"
                e = EndOf(P + 1, "")
                s.Toks = Slice(P + 1, e) : P = e
                s.Then1 = ParseOne()
            Case "DECLARE"
                s.Kind = "DECLARE" : P += 1
                Do
                    s.Names.Add(T(P).S) : P += 1
                    If Up(P) = "AS" Then P += 1
                    s.Types.Add(TypeAt())
                    If P < T.Count AndAlso T(P).IsOp("=") Then
                        e = EndOf(P + 1, "", True)
                        s.Exprs.Add(Slice(P + 1, e)) : P = e
                    Else
                        s.Exprs.Add(Nothing)
                    End If
                    If P < T.Count AndAlso T(P).IsOp(",") Then P += 1 Else Exit Do
                Loop
            Case "SET"
                If T(P + 1).K = TK.Var Then
                    s.Kind = "SETVAR" : s.Names.Add(T(P + 1).S)
                    If Not T(P + 2).IsOp("=") Then Throw New SqlErr(102, "Incorrect syntax near '" & T(P + 2).S & "'.", 15)
                    e = EndOf(P + 3, "")
                    s.Toks = Slice(P + 3, e) : P = e
                Else
                    ' Any SET option other than NOCOUNT, such as ANSI_NULLS or XACT_ABORT, becomes
                    ' a no-op here, whereas SQL Server applies it to the session.
                    s.Kind = If(Up(P + 1) = "NOCOUNT", "NOCOUNT", "NOP")
                    s.Flag = Up(P + 2) = "ON"
                    P = EndOf(P + 1, "")
                End If
            Case "SELECT"
                e = EndOf(P, "SELECT")
                If T(P + 1).K = TK.Var AndAlso T(P + 2).IsOp("=") Then
                    s.Kind = "SELASSIGN"
                    Dim i = P + 1
                    Do
                        s.Names.Add(T(i).S)
                        Dim d = 0, j = i + 2
                        While j < e
                            If T(j).IsOp("(") Then d += 1
                            If T(j).IsOp(")") Then d -= 1
                            Dim ju = T(j).Up()
                            If d = 0 AndAlso (T(j).IsOp(",") OrElse ju = "FROM" OrElse ju = "WHERE" OrElse ju = "GROUP" OrElse ju = "ORDER" OrElse ju = "HAVING" OrElse ju = "UNION") Then Exit While
                            j += 1
                        End While
                        s.Exprs.Add(Slice(i + 2, j))
                        If j < e AndAlso T(j).IsOp(",") AndAlso T(j + 1).K = TK.Var AndAlso T(j + 2).IsOp("=") Then i = j + 1 Else i = j : Exit Do
                    Loop
                    s.Toks = Slice(i, e)
                Else
                    s.Kind = "SQL" : s.Toks = Slice(P, e)
                End If
                P = e
            Case "RETURN"
                s.Kind = "RETURN"
                e = EndOf(P + 1, "")
                s.Toks = Slice(P + 1, e) : P = e
            Case "EXEC", "EXECUTE"
                If T(P + 1).IsOp("(") Then
                    e = Close(T, P + 1)
                    s.Kind = "EXECDYN" : s.Toks = Slice(P + 2, e) : P = e + 1
                Else
                    ' EXEC or EXECUTE of a named procedure inside a batch always throws error 2812
                    ' in this stub, unlike SQL Server, which runs the procedure. Only the
                    ' EXEC(...) form, with a parenthesized string, is run, and it runs as a nested
                    ' batch.
                    Throw New SqlErr(2812, "EXEC of a procedure inside a batch is not served by this stand-in.")
                End If
            Case "CREATE"
                Dim w = Up(P + 1)
                If w = "PROCEDURE" OrElse w = "PROC" Then
                    s.Kind = "CREATEPROC" : s.Text = Src.Substring(T(P).Pos) : P = T.Count
                ElseIf w = "TABLE" Then
                    s.Kind = "CREATETABLE"
                    e = EndOf(P, "CREATE")
                    s.Toks = Slice(P, e) : P = e
                Else
                    s.Kind = "SQL"
                    e = EndOf(P, "CREATE")
                    s.Toks = Slice(P, e).Where(Function(x) x.Up() <> "CLUSTERED" AndAlso x.Up() <> "NONCLUSTERED").ToList() : P = e
                    Dim k = s.Toks.FindIndex(Function(x) x.Up() = "WITH" OrElse (x.Up() = "ON" AndAlso False))
                    If k > 0 Then s.Toks = s.Toks.GetRange(0, k)
                End If
            Case "TRUNCATE"
                s.Kind = "SQL"
                e = EndOf(P, "TRUNCATE")
                s.Toks.Add(New Tok(TK.Word, "DELETE", 0)) : s.Toks.Add(New Tok(TK.Word, "FROM", 0))
                s.Toks.AddRange(Slice(P + 2, e)) : P = e
            Case "INSERT", "UPDATE", "DELETE"
                s.Kind = "SQL"
                e = EndOf(P, u)
                s.Toks = Slice(P, e) : P = e
                If u = "INSERT" AndAlso s.Toks(1).Up() <> "INTO" Then s.Toks.Insert(1, New Tok(TK.Word, "INTO", 0))
                If u = "DELETE" AndAlso s.Toks(1).Up() <> "FROM" Then s.Toks.Insert(1, New Tok(TK.Word, "FROM", 0))
            Case "PRINT", "COMMIT", "ROLLBACK"
                ' PRINT, COMMIT and ROLLBACK are skipped without effect in this stub. SQL Server
                ' sends the PRINT message to the client, and COMMIT or ROLLBACK ends the open
                ' transaction, with ROLLBACK undoing its changes.
                s.Kind = "NOP" : P = EndOf(P + 1, "")
            Case Else
                Throw New SqlErr(156, "Incorrect syntax near the keyword '" & T(P).S & "'.", 15)
        End Select
        Return s
    End Function
End Class

''' Where results go (the TDS connection); Nothing when running a script.
Public MustInherit Class Sink
    Public MustOverride Sub Result(names As List(Of String), decls As List(Of String), rows As List(Of Object()))
    Public MustOverride Sub Done(inProc As Boolean, counted As Boolean, curCmd As Integer, n As Long)
End Class

Public Class Interp
    Public Db As Db
    Public Out As Sink
    Public NoCount, InProc As Boolean
    Public Vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Public Ctx As New TrCtx
    Public RowCount As Long
    Public Ret As Integer

    Public Sub New(db As Db, out As Sink)
        Me.Db = db : Me.Out = out : Ctx.Db = db
    End Sub

    Public Sub SetVar(name As String, typ As String, v As Object)
        Ctx.VarTypes(name) = typ
        Vars(name) = Coerce(v, typ)
    End Sub

    Public Sub RunBatch(sql As String)
        Dim list = New Parser(Tokenize(sql), sql).ParseAll()
        RunList(list)
    End Sub

    Public Function RunList(list As List(Of Stmt)) As Integer
        For Each s In list
            If Exec(s) = 1 Then Return 1
        Next
        Return 0
    End Function

    Public Function Call_(p As ProcDef, args As List(Of KeyValuePair(Of String, Object))) As Integer
        InProc = True
        For k = 0 To p.PNames.Count - 1
            Dim nm = p.PNames(k)
            Dim found = False, v As Object = Nothing
            For Each a In args
                If String.Equals(a.Key, nm, StringComparison.OrdinalIgnoreCase) Then found = True : v = a.Value
            Next
            If Not found AndAlso k < args.Count AndAlso String.IsNullOrEmpty(args(k).Key) Then found = True : v = args(k).Value
            If Not found Then
                If p.PDefaults(k) Is Nothing Then Throw New SqlErr(201, "Procedure or function '" & p.Name & "' expects parameter '" & nm & "', which was not supplied.")
                v = p.PDefaults(k)
            End If
            SetVar(nm, p.PTypes(k), v)
        Next
        RunList(p.Body)
        Return Ret
    End Function

    Private Function Tr(toks As List(Of Tok)) As String
        Ctx.Used.Clear()
        Return Translator.Run(toks, Ctx)
    End Function

    Private Function Cmd(sql As String) As SqliteCommand
        Dim c As New SqliteCommand(sql, Db.Conn)
        For Each n In Ctx.Used
            Dim v As Object = Nothing
            If n.StartsWith("@__") Then
                v = If(n = "@__rowcount", CObj(RowCount), CObj(0L))
            ElseIf Not Vars.TryGetValue(n, v) Then
                Throw New SqlErr(137, "Must declare the scalar variable """ & n & """.", 15)
            End If
            c.Parameters.AddWithValue(n, v)
        Next
        Return c
    End Function

    Private Function Eval(toks As List(Of Tok)) As Object
        If toks Is Nothing OrElse toks.Count = 0 Then Return DBNull.Value
        Using c = Cmd("SELECT " & Tr(toks))
            Return Wrap(Function() c.ExecuteScalar())
        End Using
    End Function

    Private Function Truth(toks As List(Of Tok)) As Boolean
        Using c = Cmd("SELECT CASE WHEN " & Tr(toks) & " THEN 1 ELSE 0 END")
            Return CLng(Wrap(Function() c.ExecuteScalar())) = 1
        End Using
    End Function

    Private Function Wrap(f As Func(Of Object)) As Object
        Try
            Return f()
        Catch ex As SqliteException
            Dim m = ex.Message
            If m.Contains("UNIQUE constraint failed") OrElse m.Contains("PRIMARY KEY") OrElse m.Contains("not unique") Then
                Dim tb = System.Text.RegularExpressions.Regex.Match(m, "failed: (\w+)\.").Groups(1).Value
                ' Any unique failure, whether from a primary key or from a UNIQUE constraint, is
                ' reported as a violation of PK_ plus the table name. SQL Server reports the name
                ' of the constraint that was actually violated.
                Throw New SqlErr(2627, "Violation of PRIMARY KEY constraint 'PK_" & tb & "'. Cannot insert duplicate key in object 'dbo." & tb & "'.", 14)
            End If
            If m.Contains("NOT NULL constraint failed") Then Throw New SqlErr(515, "Cannot insert the value NULL into column: " & m, 16)
            If m.Contains("no such table") Then Throw New SqlErr(208, "Invalid object name: " & m, 16)
            If m.Contains("no such column") Then Throw New SqlErr(207, "Invalid column name: " & m, 16)
            Throw New SqlErr(50000, m, 16)
        End Try
    End Function

    Public Function Exec(s As Stmt) As Integer
        Select Case s.Kind
            Case "BLOCK"
                Return RunList(s.Body)
            Case "IF"
                If Truth(s.Toks) Then
                    Return Exec(s.Then1)
                ElseIf s.Else1 IsNot Nothing Then
                    Return Exec(s.Else1)
                End If
            Case "WHILE"
                Dim guard = 0
                ' The loop ends silently after 1,000,000 passes in this stub, even while the
                ' condition is still true. SQL Server sets no such cap on WHILE.
                While Truth(s.Toks) AndAlso guard < 1000000
                    If Exec(s.Then1) = 1 Then Return 1
                    guard += 1
                End While
            Case "DECLARE"
                For k = 0 To s.Names.Count - 1
                    SetVar(s.Names(k), s.Types(k), If(s.Exprs(k) Is Nothing, DBNull.Value, Eval(s.Exprs(k))))
                Next
            Case "SETVAR"
                Dim ty As String = Nothing
                If Not Ctx.VarTypes.TryGetValue(s.Names(0), ty) Then Throw New SqlErr(137, "Must declare the scalar variable """ & s.Names(0) & """.", 15)
                Vars(s.Names(0)) = Coerce(Eval(s.Toks), ty)
            Case "NOCOUNT"
                NoCount = s.Flag
            Case "RETURN"
                Dim v = Eval(s.Toks)
                Ret = If(TypeOf v Is DBNull, 0, CInt(v))
                Return 1
            Case "SELASSIGN"
                Ctx.Used.Clear()
                Dim sql2 = "SELECT " & String.Join(", ", s.Exprs.Select(Function(x) Translator.Run(x, Ctx))) & " " & Translator.Run(s.Toks, Ctx)
                Dim rows = 0L
                Using c = Cmd(sql2)
                    Wrap(Function()
                             Using r = c.ExecuteReader()
                                 While r.Read()
                                     For k = 0 To s.Names.Count - 1
                                         Dim ty As String = Nothing
                                         If Not Ctx.VarTypes.TryGetValue(s.Names(k), ty) Then Throw New SqlErr(137, "Must declare the scalar variable """ & s.Names(k) & """.", 15)
                                         Vars(s.Names(k)) = Coerce(GetVal(r, k), ty)
                                     Next
                                     rows += 1
                                 End While
                             End Using
                             Return Nothing
                         End Function)
                End Using
                RowCount = rows
            Case "EXECDYN"
                Dim sub_ As New Interp(Db, Out) With {.NoCount = NoCount, .InProc = InProc}
                sub_.RunBatch(Convert.ToString(Eval(s.Toks)))
            Case "CREATEPROC"
                Dim p = ProcDef.Parse(s.Text)
                Using c As New SqliteCommand("INSERT OR REPLACE INTO __procs (name, src) VALUES (@n, @s)", Db.Conn)
                    c.Parameters.AddWithValue("@n", p.Name) : c.Parameters.AddWithValue("@s", s.Text)
                    c.ExecuteNonQuery()
                End Using
                Db.Invalidate()
            Case "CREATETABLE"
                For Each cq In CreateTable(s.Toks) : Db.Exec(cq) : Next
                Db.Invalidate()
            Case "SQL"
                RunSql(s)
        End Select
        Return 0
    End Function

    Public Shared Function GetVal(r As SqliteDataReader, i As Integer) As Object
        Try
            Return r.GetValue(i)
        Catch
            Try
                Return r.GetString(i)
            Catch
                Return DBNull.Value
            End Try
        End Try
    End Function

    Private Sub RunSql(s As Stmt)
        Dim kw = s.Toks(0).Up()
        Dim sql = Tr(s.Toks)
        Using c = Cmd(sql)
            If kw = "SELECT" Then
                Dim names As New List(Of String), decls As New List(Of String), rows As New List(Of Object())
                Wrap(Function()
                         Using r = c.ExecuteReader()
                             For i = 0 To r.FieldCount - 1 : names.Add(r.GetName(i)) : decls.Add("") : Next
                             While r.Read()
                                 Dim row(r.FieldCount - 1) As Object
                                 For i = 0 To r.FieldCount - 1
                                     row(i) = GetVal(r, i)
                                     If rows.Count = 0 Then
                                         Try
                                             decls(i) = r.GetDataTypeName(i)
                                         Catch
                                         End Try
                                     End If
                                 Next
                                 rows.Add(row)
                             End While
                             If rows.Count = 0 Then
                                 For i = 0 To r.FieldCount - 1
                                     Try
                                         decls(i) = r.GetDataTypeName(i)
                                     Catch
                                     End Try
                                 Next
                             End If
                         End Using
                         Return Nothing
                     End Function)
                RowCount = rows.Count
                If Out IsNot Nothing Then
                    Out.Result(names, decls, rows)
                    Out.Done(InProc, Not NoCount, &HC1, rows.Count)
                End If
            Else
                Dim n = CLng(Wrap(Function() c.ExecuteNonQuery()))
                RowCount = n
                Dim cc = If(kw = "INSERT", &HC3, If(kw = "UPDATE", &HC5, If(kw = "DELETE", &HC4, 0)))
                If Out IsNot Nothing Then Out.Done(InProc, Not NoCount AndAlso cc <> 0, cc, n)
            End If
        End Using
    End Sub

    ''' CREATE TABLE [dbo].[T] (...) in SQL Server's form -> SQLite statements.
    Private Function CreateTable(t As List(Of Tok)) As List(Of String)
        Dim i = 2
        While i + 1 < t.Count AndAlso t(i + 1).IsOp(".") : i += 2 : End While
        Dim tbl = t(i).S
        Dim op = i + 1, cl = Close(t, op)
        Dim items As New List(Of List(Of Tok))
        Dim d = 0, st = op + 1
        For j = op + 1 To cl
            If t(j).IsOp("(") Then d += 1
            If t(j).IsOp(")") Then d -= 1
            If (d = 0 AndAlso t(j).IsOp(",")) OrElse j = cl Then items.Add(t.GetRange(st, j - st)) : st = j + 1
        Next
        Dim cols As New List(Of String), pk As New List(Of String), idents As New List(Of String), extra As New List(Of String), dates As New List(Of String)
        For Each it In items
            If it.Count = 0 Then Continue For
            Dim u = it(0).Up()
            If u = "CONSTRAINT" OrElse u = "PRIMARY" OrElse u = "UNIQUE" OrElse u = "FOREIGN" OrElse u = "CHECK" Then
                Dim k = it.FindIndex(Function(x) x.Up() = "PRIMARY" OrElse x.Up() = "UNIQUE")
                ' FOREIGN KEY and CHECK constraints are dropped, so SQLite never enforces them,
                ' unlike SQL Server. Only PRIMARY KEY and UNIQUE constraints, including named
                ' ones, are carried into the SQLite table.
                If k < 0 Then Continue For
                Dim o = it.FindIndex(k, Function(x) x.IsOp("("))
                Dim names = it.GetRange(o + 1, Close(it, o) - o - 1).Where(Function(x) x.IsIdent() AndAlso x.Up() <> "ASC" AndAlso x.Up() <> "DESC").Select(Function(x) QI(x.S)).ToList()
                If it(k).Up() = "PRIMARY" Then pk.AddRange(names) Else extra.Add("UNIQUE (" & String.Join(", ", names) & ")")
                Continue For
            End If
            Dim cn = it(0).S
            Dim p = 1
            Dim ty = BaseType(it(p).S) : p += 1
            If p < it.Count AndAlso it(p).IsOp("(") Then
                Dim e = Close(it, p)
                Dim a = String.Join("", it.GetRange(p + 1, e - p - 1).Select(Function(x) x.S))
                If a.ToLowerInvariant() <> "max" Then ty &= "(" & a & ")"
                p = e + 1
            End If
            Dim sb As New StringBuilder(QI(cn) & " " & ty & If(IsStrType(ty), " COLLATE TSQL", ""))
            Dim isIdent = False
            While p < it.Count
                Dim w = it(p).Up()
                If w = "NOT" AndAlso p + 1 < it.Count AndAlso it(p + 1).Up() = "NULL" Then
                    sb.Append(" NOT NULL") : p += 2
                ElseIf w = "DEFAULT" Then
                    Dim e = p + 1
                    If it(e).IsOp("(") Then
                        e = Close(it, e)
                    ElseIf it(e).IsOp("-") Then
                        e += 1
                    ElseIf e + 1 < it.Count AndAlso it(e + 1).IsOp("(") Then
                        e = Close(it, e + 1)
                    End If
                    Dim ctx As New TrCtx With {.Db = Db}
                    sb.Append(" DEFAULT (" & Translator.Run(it.GetRange(p + 1, e - p), ctx) & ")")
                    p = e + 1
                ElseIf w = "IDENTITY" Then
                    isIdent = True : p += 1
                    ' The seed and increment in IDENTITY(seed, increment) are skipped here. The
                    ' trigger below always numbers from the column's maximum plus 1, so an empty
                    ' table gets 1, 2, 3 even where SQL Server would honour a different seed or
                    ' step.
                    If p < it.Count AndAlso it(p).IsOp("(") Then p = Close(it, p) + 1
                ElseIf w = "PRIMARY" Then
                    pk.Add(QI(cn)) : p += 2
                    If p < it.Count AndAlso (it(p).Up() = "CLUSTERED" OrElse it(p).Up() = "NONCLUSTERED") Then p += 1
                ElseIf w = "CONSTRAINT" OrElse w = "COLLATE" Then
                    p += 2
                Else
                    p += 1
                End If
            End While
            If isIdent Then idents.Add(cn)
            If ty = "datetime" OrElse ty = "smalldatetime" Then dates.Add(cn & "|" & ty)
            cols.Add(sb.ToString())
        Next
        Dim r As New List(Of String)
        For Each idc In idents
            ' identity column: filled by a trigger when the insert leaves it out
            Dim k = cols.FindIndex(Function(x) x.StartsWith(QI(idc) & " "))
            cols(k) = cols(k).Replace(" NOT NULL", "")
            ' Because the next value is max + 1, deleting the row with the highest number lets
            ' that number be given out again. SQL Server's identity does not reuse values after a
            ' delete.
            r.Add("CREATE TRIGGER " & QI("ident_" & tbl & "_" & idc) & " AFTER INSERT ON " & QI(tbl) & " WHEN NEW." & QI(idc) & " IS NULL BEGIN UPDATE " & QI(tbl) & " SET " & QI(idc) & " = (SELECT ifnull(max(" & QI(idc) & "), 0) + 1 FROM " & QI(tbl) & ") WHERE rowid = NEW.rowid; END")
        Next
        For Each dc In dates
            ' stored values keep the precision of the type (smalldatetime: minutes; datetime: 1/300 s), as the server does
            Dim c = QI(dc.Split("|"c)(0)), fx = "tsql_round(" & c & ", '" & dc.Split("|"c)(1) & "')"
            For Each ev In {"INSERT", "UPDATE OF " & c}
                r.Add("CREATE TRIGGER " & QI("round_" & tbl & "_" & dc.Split("|"c)(0) & "_" & ev.Split(" "c)(0)) & " AFTER " & ev & " ON " & QI(tbl) & " WHEN NEW." & c & " IS NOT NULL BEGIN UPDATE " & QI(tbl) & " SET " & c & " = " & fx & " WHERE rowid = NEW.rowid AND " & c & " IS NOT " & fx & "; END")
            Next
        Next
        If pk.Count > 0 Then cols.Add("PRIMARY KEY (" & String.Join(", ", pk) & ")")
        cols.AddRange(extra)
        r.Insert(0, "CREATE TABLE " & QI(tbl) & " (" & String.Join(", ", cols) & ")")
        Return r
    End Function
End Class
