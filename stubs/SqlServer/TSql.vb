' TSql.vb: part of a stand-in for SQL Server for RgCtrl (not SQL Server): splits T-SQL into
' tokens and translates the T-SQL expressions and statements RgCtrl and its schema script use
' into SQLite SQL, plus the few T-SQL functions SQLite lacks (registered as SQLite functions).
Imports System.Text
Imports System.Globalization
Imports Mono.Data.Sqlite

''' <summary>
''' Turns T-SQL text into SQLite SQL in two stages: Tokenize splits the text into Tok values, each
''' with a kind, its unquoted text and its start offset, and Translator.Run rewrites a token list.
''' Run first moves SELECT TOP into a trailing LIMIT, then walks the tokens, sending each call it
''' finds through Func and the conversions through Conv. It reads the variable types in TrCtx to
''' decide whether + joins strings, and adds each variable it meets to TrCtx.Used. Canon and Coerce
''' bring values to the text and number forms the translated SQL compares, with dates as yyyy-MM-dd
''' HH:mm:ss.fff text. The translated SQL calls the tsql_ functions defined after the Translator
''' class.
''' </summary>
Public Enum TK
    Word
    Quoted
    Var
    Str
    Num
    Op
End Enum

Public Class Tok
    Public K As TK
    Public S As String
    Public Pos As Integer
    Public Sub New(k As TK, s As String, pos As Integer)
        Me.K = k : Me.S = s : Me.Pos = pos
    End Sub
    Public Function Up() As String
        Return If(K = TK.Word, S.ToUpperInvariant(), "")
    End Function
    Public Function IsOp(o As String) As Boolean
        Return K = TK.Op AndAlso S = o
    End Function
    Public Function IsIdent() As Boolean
        Return K = TK.Word OrElse K = TK.Quoted
    End Function
End Class

Public Module TSql
    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim depth = 0
                Do
                    If i + 1 < n AndAlso sql(i) = "/"c AndAlso sql(i + 1) = "*"c Then
                        depth += 1 : i += 2
                    ElseIf i + 1 < n AndAlso sql(i) = "*"c AndAlso sql(i + 1) = "/"c Then
                        depth -= 1 : i += 2
                    Else
                        i += 1
                    End If
                Loop While depth > 0 AndAlso i < n
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                Dim st = i
                If c <> "'"c Then i += 1
                i += 1
                Dim sb As New StringBuilder
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            i += 1 : Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                r.Add(New Tok(TK.Str, sb.ToString(), st))
            ElseIf c = "["c OrElse c = """"c Then
                Dim cl = If(c = "["c, "]"c, """"c), st = i
                i += 1
                Dim sb As New StringBuilder
                While i < n
                    If sql(i) = cl Then
                        If i + 1 < n AndAlso sql(i + 1) = cl Then
                            sb.Append(cl) : i += 2
                        Else
                            i += 1 : Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                r.Add(New Tok(TK.Quoted, sb.ToString(), st))
            ElseIf c = "@"c Then
                Dim st = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                r.Add(New Tok(TK.Var, sql.Substring(st, i - st), st))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim st = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                r.Add(New Tok(TK.Num, sql.Substring(st, i - st), st))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim st = i
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                r.Add(New Tok(TK.Word, sql.Substring(st, i - st), st))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "!<" OrElse two = "!>" Then
                    r.Add(New Tok(TK.Op, two, i)) : i += 2
                Else
                    r.Add(New Tok(TK.Op, c.ToString(), i)) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Public Function Q(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Public Function QI(s As String) As String
        Return """" & s.Replace("""", """""") & """"
    End Function

    ''' Index of the token closing the parenthesis opened at i.
    Public Function Close(t As List(Of Tok), i As Integer) As Integer
        Dim d = 0
        For j = i To t.Count - 1
            If t(j).IsOp("(") Then d += 1
            If t(j).IsOp(")") Then
                d -= 1
                If d = 0 Then Return j
            End If
        Next
        Return t.Count - 1
    End Function

    Public Function Canon(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
        Dim d As DateTime
        Dim fmts = {"yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy/MM/dd HH:mm:ss.fff", "yyyy/MM/dd HH:mm:ss", "yyyy/MM/dd H:mm:ss", "yyyy/MM/dd HH:mm", "yyyy/MM/dd", "yyyy/M/d", "yyyy/M/d H:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.ff", "yyyy-MM-dd HH:mm:ss.f"}
        If DateTime.TryParseExact(s, fmts, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
            Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        End If
        Return s
    End Function

    Public Function ToDate(v As Object) As DateTime?
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is DateTime Then Return CDate(v)
        Dim s = Canon(v).ToString()
        Dim d As DateTime
        If DateTime.TryParseExact(s, "yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        Return Nothing
    End Function

    Public Function BaseType(typ As String) As String
        Dim t = If(typ, "").ToLowerInvariant().Trim()
        Dim p = t.IndexOf("("c)
        If p >= 0 Then t = t.Substring(0, p).Trim()
        Return t.Replace("[", "").Replace("]", "").Replace("""", "")
    End Function

    Public Function TypeLen(typ As String) As Integer
        Dim m = System.Text.RegularExpressions.Regex.Match(If(typ, ""), "\(\s*(\d+)")
        Return If(m.Success, CInt(m.Groups(1).Value), -1)
    End Function

    Public Function IsStrType(typ As String) As Boolean
        Dim b = BaseType(typ)
        Return b.Contains("char") OrElse b.Contains("text")
    End Function

    ''' Turns a value into what a T-SQL variable or column of type typ holds (SQLite storage form).
    Public Function Coerce(v As Object, typ As String) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim b = BaseType(typ)
        Select Case b
            Case "int", "smallint", "tinyint", "bigint", "bit", "integer"
                If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If s = "" Then Return 0L
                    ' A string such as '1.5' is truncated to 1 here, whereas SQL Server fails when
                    ' converting such a varchar to int.
                    Return CLng(Math.Truncate(Double.Parse(s, CultureInfo.InvariantCulture)))
                End If
                Return CLng(Math.Truncate(Convert.ToDouble(v, CultureInfo.InvariantCulture)))
            Case "float", "real", "decimal", "numeric", "money", "smallmoney"
                If TypeOf v Is String Then Return Double.Parse(CStr(v).Trim(), CultureInfo.InvariantCulture)
                Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
            Case "datetime", "smalldatetime", "date", "datetime2"
                Return Canon(v)
            Case ""
                If TypeOf v Is DateTime Then Return Canon(v)
                Return v
            Case Else
                Dim s As String
                If TypeOf v Is DateTime Then
                    s = Canon(v).ToString()
                ElseIf TypeOf v Is Double Then
                    s = CDbl(v).ToString("R", CultureInfo.InvariantCulture)
                Else
                    s = Convert.ToString(v, CultureInfo.InvariantCulture)
                End If
                Dim n = TypeLen(typ)
                If n > 0 AndAlso s.Length > n Then s = s.Substring(0, n)
                Return s
        End Select
    End Function
End Module

''' What the translator needs to know: the database, the variables in scope and their types.
Public Class TrCtx
    Public Db As Db
    Public VarTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public Used As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
End Class

''' Translates a token range of T-SQL into SQLite SQL.
Public Class Translator
    Private T As List(Of Tok)
    Private C As TrCtx
    Private Shared ReadOnly NotFuncs As New HashSet(Of String) From {"IN", "EXISTS", "VALUES", "AS", "ON", "AND", "OR", "NOT", "WHERE", "SELECT", "FROM", "JOIN", "THEN", "ELSE", "WHEN", "LIMIT", "INTO", "BY", "IS", "LIKE", "BETWEEN", "UNION", "ALL", "SET", "TABLE", "HAVING", "CASE", "RETURN", "IF", "END", "KEY", "DISTINCT", "DEFAULT", "CHECK", "UNIQUE", "REFERENCES"}
    Private Shared ReadOnly StrFuncs As New HashSet(Of String) From {"LEFT", "RIGHT", "SUBSTRING", "REPLICATE", "LTRIM", "RTRIM", "UPPER", "LOWER", "REPLACE", "CONCAT", "STR", "SPACE"}

    Public Shared Function Run(toks As List(Of Tok), ctx As TrCtx) As String
        Dim tr As New Translator With {.T = FixTop(toks), .C = ctx}
        Return tr.Range(0, tr.T.Count)
    End Function

    ''' SELECT [DISTINCT] TOP n ... -> SELECT [DISTINCT] ... LIMIT n (at the end of that SELECT).
    Private Shared Function FixTop(src As List(Of Tok)) As List(Of Tok)
        Dim t As New List(Of Tok)(src)
        For i = 0 To t.Count - 1
            If t(i).Up() <> "TOP" OrElse i = 0 Then Continue For
            Dim pu = t(i - 1).Up()
            If pu <> "SELECT" AndAlso pu <> "DISTINCT" AndAlso pu <> "ALL" Then Continue For
            Dim nt As List(Of Tok)
            Dim e As Integer
            If t(i + 1).IsOp("(") Then
                e = Close(t, i + 1)
                nt = t.GetRange(i + 2, e - i - 2)
            Else
                e = i + 1
                nt = New List(Of Tok) From {t(i + 1)}
            End If
            Dim cnt = e - i + 1
            ' TOP 10 PERCENT becomes LIMIT (10), a row count, whereas SQL Server returns that
            ' percentage of the rows.
            If e + 1 < t.Count AndAlso t(e + 1).Up() = "PERCENT" Then cnt += 1
            ' find end of this SELECT
            Dim d = 0, j = i + cnt
            While j < t.Count
                If t(j).IsOp("(") Then d += 1
                If t(j).IsOp(")") Then
                    If d = 0 Then Exit While
                    d -= 1
                End If
                If d = 0 AndAlso (t(j).IsOp(";") OrElse t(j).Up() = "UNION" OrElse t(j).Up() = "EXCEPT" OrElse t(j).Up() = "INTERSECT") Then Exit While
                j += 1
            End While
            Dim ins As New List(Of Tok) From {New Tok(TK.Word, "LIMIT", 0), New Tok(TK.Op, "(", 0)}
            ins.AddRange(nt)
            ins.Add(New Tok(TK.Op, ")", 0))
            t.InsertRange(j, ins)
            t.RemoveRange(i, cnt)
        Next
        Return t
    End Function

    Private Function Range(a As Integer, b As Integer) As String
        Dim sb As New StringBuilder
        Dim i = a
        While i < b
            Dim tk_ = T(i)
            Dim u = tk_.Up()
            If tk_.IsIdent() AndAlso i + 1 < b AndAlso T(i + 1).IsOp(".") Then
                ' multi-part name
                Dim parts As New List(Of Tok) From {tk_}
                Dim j = i + 1
                While j + 1 < b AndAlso T(j).IsOp(".")
                    If T(j + 1).IsOp(".") Then
                        parts.Add(New Tok(TK.Word, "dbo", 0)) : j += 1 : Continue While
                    End If
                    If T(j + 1).IsIdent() OrElse T(j + 1).IsOp("*") Then
                        parts.Add(T(j + 1)) : j += 2
                    Else
                        Exit While
                    End If
                End While
                Sp(sb) : sb.Append(Name(parts))
                i = j : Continue While
            End If
            Select Case tk_.K
                Case TK.Str
                    Sp(sb) : sb.Append(Q(tk_.S))
                Case TK.Num
                    Sp(sb) : sb.Append(tk_.S)
                Case TK.Quoted
                    Sp(sb) : sb.Append(QI(tk_.S))
                Case TK.Var
                    Sp(sb)
                    Dim vu = tk_.S.ToUpperInvariant()
                    If vu = "@@IDENTITY" Then
                        sb.Append("last_insert_rowid()")
                    ElseIf vu = "@@ROWCOUNT" OrElse vu = "@@ERROR" OrElse vu = "@@FETCH_STATUS" Then
                        Dim pn = "@__" & vu.Substring(2).ToLowerInvariant()
                        C.Used.Add(pn) : sb.Append(pn)
                    Else
                        C.Used.Add(tk_.S) : sb.Append(tk_.S)
                    End If
                Case TK.Op
                    If tk_.S = "+" AndAlso IsConcat(i, a, b) Then
                        sb.Append(" ||")
                    ElseIf tk_.S = "!<" Then
                        sb.Append(" >=")
                    ElseIf tk_.S = "!>" Then
                        sb.Append(" <=")
                    ElseIf tk_.S = "," OrElse tk_.S = ")" OrElse tk_.S = "." Then
                        sb.Append(tk_.S)
                    Else
                        Sp(sb) : sb.Append(tk_.S)
                    End If
                Case TK.Word
                    If u = "WITH" AndAlso i + 2 < b AndAlso T(i + 1).IsOp("(") AndAlso T(i + 2).Up() = "NOLOCK" Then
                        i = Close(T, i + 1) + 1 : Continue While
                    End If
                    If i + 1 < b AndAlso T(i + 1).IsOp("(") AndAlso Not NotFuncs.Contains(u) AndAlso Not IsTableName(i) Then
                        Dim e = Close(T, i + 1)
                        Sp(sb) : sb.Append(Func(u, i + 2, e))
                        i = e + 1 : Continue While
                    End If
                    Sp(sb)
                    If u = "GETDATE" Then
                        sb.Append("tsql_now()")
                    Else
                        sb.Append(tk_.S)
                    End If
            End Select
            i += 1
        End While
        Return sb.ToString()
    End Function

    ' INSERT INTO T (cols) / table names followed by a column list are not function calls
    Private Function IsTableName(i As Integer) As Boolean
        If i = 0 Then Return False
        Dim p = T(i - 1).Up()
        Return p = "INTO" OrElse p = "TABLE" OrElse p = "INSERT" OrElse p = "UPDATE"
    End Function

    Private Shared Sub Sp(sb As StringBuilder)
        If sb.Length > 0 AndAlso sb(sb.Length - 1) <> "("c AndAlso sb(sb.Length - 1) <> "."c Then sb.Append(" "c)
    End Sub

    Private Function Name(parts As List(Of Tok)) As String
        Dim nm = parts.Select(Function(p) p.S).ToList()
        If nm.Count >= 3 AndAlso nm(nm.Count - 2).ToLowerInvariant() = "dbo" Then
            Dim dbn = nm(nm.Count - 3), tbl = nm(nm.Count - 1)
            If String.Equals(dbn, C.Db.Name, StringComparison.OrdinalIgnoreCase) Then Return QI(tbl)
            C.Db.Attach(dbn)
            Return QI(dbn) & "." & QI(tbl)
        End If
        If nm.Count = 2 AndAlso nm(0).ToLowerInvariant() = "dbo" Then Return QI(nm(1))
        Return String.Join(".", parts.Select(Function(p) If(p.IsOp("*"), "*", If(p.K = TK.Quoted, QI(p.S), p.S))))
    End Function

    Private Function Args(a As Integer, b As Integer) As List(Of String)
        Dim r As New List(Of String)
        Dim d = 0, st = a
        For j = a To b - 1
            If T(j).IsOp("(") Then d += 1
            If T(j).IsOp(")") Then d -= 1
            If d = 0 AndAlso T(j).IsOp(",") Then
                r.Add(Range(st, j)) : st = j + 1
            End If
        Next
        If b > st Then r.Add(Range(st, b))
        Return r
    End Function

    Private Function Func(u As String, a As Integer, b As Integer) As String
        Select Case u
            Case "ISNULL" : Return "ifnull(" & String.Join(", ", Args(a, b)) & ")"
            Case "GETDATE" : Return "tsql_now()"
            Case "LEN" : Return "length(rtrim(" & Range(a, b) & "))"
            Case "LEFT" : Dim x = Args(a, b) : Return "substr(" & x(0) & ", 1, " & x(1) & ")"
            Case "RIGHT" : Return "tsql_right(" & String.Join(", ", Args(a, b)) & ")"
            Case "SUBSTRING" : Return "substr(" & String.Join(", ", Args(a, b)) & ")"
            Case "REPLICATE" : Return "tsql_replicate(" & String.Join(", ", Args(a, b)) & ")"
            Case "SCOPE_IDENTITY" : Return "last_insert_rowid()"
            Case "CONCAT" : Return "(" & String.Join(" || ", Args(a, b).Select(Function(x) "ifnull(" & x & ", '')")) & ")"
            Case "DATEADD", "DATEDIFF"
                Dim x = Args(a, b)
                Return "tsql_" & u.ToLowerInvariant() & "('" & T(a).S.ToLowerInvariant() & "', " & x(1) & ", " & x(2) & ")"
            Case "YEAR" : Return "CAST(substr(tsql_dt(" & Range(a, b) & "), 1, 4) AS INTEGER)"
            Case "MONTH" : Return "CAST(substr(tsql_dt(" & Range(a, b) & "), 6, 2) AS INTEGER)"
            Case "DAY" : Return "CAST(substr(tsql_dt(" & Range(a, b) & "), 9, 2) AS INTEGER)"
            Case "CONVERT"
                Dim d = 0, j = a
                While j < b
                    If T(j).IsOp("(") Then d += 1
                    If T(j).IsOp(")") Then d -= 1
                    If d = 0 AndAlso T(j).IsOp(",") Then Exit While
                    j += 1
                End While
                Dim typ = String.Join("", T.GetRange(a, j - a).Select(Function(x) x.S))
                Dim rest = Args(j + 1, b)
                Return Conv(typ, rest(0), If(rest.Count > 1, rest(1).Trim(), ""))
            Case "CAST"
                Dim d = 0, j = a
                While j < b
                    If T(j).IsOp("(") Then d += 1
                    If T(j).IsOp(")") Then d -= 1
                    If d = 0 AndAlso T(j).Up() = "AS" Then Exit While
                    j += 1
                End While
                Return Conv(String.Join("", T.GetRange(j + 1, b - j - 1).Select(Function(x) x.S)), Range(a, j), "")
            Case Else
                Return T(a - 2).S & "(" & Range(a, b) & ")"
        End Select
    End Function

    Private Function Conv(typ As String, x As String, style As String) As String
        Dim bt = BaseType(typ)
        Select Case bt
            ' SQLite's CAST to INTEGER turns '1.5' into 1 and non-numeric text into 0, where SQL
            ' Server raises a conversion error for both.
            Case "int", "smallint", "tinyint", "bigint", "bit" : Return "CAST(" & x & " AS INTEGER)"
            Case "float", "real", "decimal", "numeric", "money", "smallmoney" : Return "CAST(" & x & " AS REAL)"
            Case "datetime", "smalldatetime", "date", "datetime2" : Return "tsql_dt(" & x & ")"
        End Select
        Dim r As String
        Select Case style
            Case "111" : r = "replace(substr(tsql_dts(" & x & "), 1, 10), '-', '/')"
            Case "112" : r = "replace(substr(tsql_dts(" & x & "), 1, 10), '-', '')"
            Case "121", "21" : r = "substr(tsql_dts(" & x & "), 1, 23)"
            Case "120", "20" : r = "substr(tsql_dts(" & x & "), 1, 19)"
            Case "23" : r = "substr(tsql_dts(" & x & "), 1, 10)"
            ' Styles not listed, such as 101, ignore the style and give tsql_str's text, whereas
            ' SQL Server formats a date by that style (101 gives mm/dd/yyyy).
            Case Else : r = "tsql_str(" & x & ")"
        End Select
        Dim n = TypeLen(typ)
        If n > 0 Then r = "substr(" & r & ", 1, " & n & ")"
        Return r
    End Function

    ' Whether the + at i joins strings: either side is a string literal, a string variable,
    ' a string function, a CONVERT/CAST to a character type, or a character column.
    Private Function IsConcat(i As Integer, a As Integer, b As Integer) As Boolean
        Return (i - 1 >= a AndAlso StrLeft(i - 1, a)) OrElse (i + 1 < b AndAlso StrRight(i + 1, b))
    End Function

    Private Function StrLeft(j As Integer, a As Integer) As Boolean
        Dim tk_ = T(j)
        If tk_.IsOp(")") Then
            Dim d = 0, k = j
            While k >= a
                If T(k).IsOp(")") Then d += 1
                If T(k).IsOp("(") Then
                    d -= 1
                    If d = 0 Then Exit While
                End If
                k -= 1
            End While
            If k - 1 >= a AndAlso T(k - 1).K = TK.Word Then Return StrFunc(k - 1)
            Return k + 1 <= j AndAlso StrRight(k + 1, j)
        End If
        If tk_.IsIdent() AndAlso j - 2 >= a AndAlso T(j - 1).IsOp(".") Then Return StrAtom(tk_)
        Return StrAtom(tk_)
    End Function

    Private Function StrRight(j As Integer, b As Integer) As Boolean
        Dim tk_ = T(j)
        If tk_.K = TK.Word AndAlso j + 1 < b AndAlso T(j + 1).IsOp("(") Then Return StrFunc(j)
        If tk_.IsOp("(") Then Return j + 1 < b AndAlso StrRight(j + 1, b)
        If tk_.IsIdent() Then
            Dim k = j
            While k + 2 < b AndAlso T(k + 1).IsOp(".") AndAlso T(k + 2).IsIdent() : k += 2 : End While
            Return StrAtom(T(k))
        End If
        Return StrAtom(tk_)
    End Function

    Private Function StrAtom(tk_ As Tok) As Boolean
        Select Case tk_.K
            Case TK.Str : Return True
            Case TK.Var
                Dim ty As String = Nothing
                Return C.VarTypes.TryGetValue(tk_.S, ty) AndAlso IsStrType(ty)
            Case TK.Word, TK.Quoted
                Return C.Db.StrCols.Contains(tk_.S)
        End Select
        Return False
    End Function

    Private Function StrFunc(j As Integer) As Boolean
        Dim u = T(j).Up()
        If StrFuncs.Contains(u) Then Return True
        If u = "CONVERT" Then Return IsStrType(T(j + 2).S)
        If u = "CAST" Then
            Dim e = Close(T, j + 1)
            For k = j + 2 To e - 1
                If T(k).Up() = "AS" Then Return IsStrType(T(k + 1).S)
            Next
        End If
        If u = "ISNULL" OrElse u = "COALESCE" Then Return StrRight(j + 2, Close(T, j + 1))
        Return False
    End Function
End Class

' T-SQL functions SQLite lacks.
<SqliteFunction(Name:="tsql_now", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class FnNow : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function
End Class

' character columns compare as the server's case-insensitive collation does: case and trailing spaces ignored
<SqliteFunction(Name:="TSQL", FuncType:=FunctionType.Collation)>
Public Class CollTsql : Inherits SqliteFunction
    Public Overrides Function Compare(a As String, b As String) As Integer
        Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
    End Function
End Class

<SqliteFunction(Name:="tsql_round", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnRound : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        Dim d = ToDate(a(0))
        If Not d.HasValue Then Return a(0)
        Dim v = d.Value
        If CStr(a(1)) = "smalldatetime" Then
            v = New DateTime(v.Year, v.Month, v.Day, v.Hour, v.Minute, 0).AddMinutes(If(v.Second * 1000 + v.Millisecond >= 29999, 1, 0))
        Else
            v = New DateTime(v.Year, v.Month, v.Day, v.Hour, v.Minute, v.Second).AddMilliseconds(Math.Round(Math.Round(v.Millisecond * 0.3) / 0.3))
        End If
        Return Canon(v)
    End Function
End Class

<SqliteFunction(Name:="tsql_dt", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FnDt : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        Return Canon(a(0))
    End Function
End Class

' value as text for CONVERT with a date style: dates canonical, anything else as it is
<SqliteFunction(Name:="tsql_dts", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FnDts : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        If TypeOf a(0) Is String OrElse TypeOf a(0) Is DateTime Then Return Canon(a(0))
        Return FnStr.S(a(0))
    End Function
End Class

<SqliteFunction(Name:="tsql_str", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FnStr : Inherits SqliteFunction
    Public Shared Function S(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.##############", CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function
    Public Overrides Function Invoke(a() As Object) As Object
        Return S(a(0))
    End Function
End Class

<SqliteFunction(Name:="tsql_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnRight : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        If TypeOf a(0) Is DBNull OrElse TypeOf a(1) Is DBNull Then Return DBNull.Value
        Dim s = FnStr.S(a(0)).ToString(), n = CInt(a(1))
        ' A negative length gives an empty string here, because Substring starts at s.Length,
        ' whereas SQL Server's RIGHT raises an invalid length error.
        Return If(n >= s.Length, s, s.Substring(s.Length - Math.Max(n, 0)))
    End Function
End Class

<SqliteFunction(Name:="tsql_replicate", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class FnReplicate : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        If TypeOf a(0) Is DBNull OrElse TypeOf a(1) Is DBNull Then Return DBNull.Value
        Dim sb As New StringBuilder
        ' A negative count runs no iterations and gives an empty string, whereas SQL Server's
        ' REPLICATE returns NULL for a negative count.
        For k = 1 To CInt(a(1)) : sb.Append(FnStr.S(a(0))) : Next
        Return sb.ToString()
    End Function
End Class

<SqliteFunction(Name:="tsql_dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class FnDateAdd : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        Dim d = ToDate(a(2))
        If Not d.HasValue OrElse TypeOf a(1) Is DBNull Then Return DBNull.Value
        Dim n = CInt(a(1)), r As DateTime
        Select Case CStr(a(0))
            Case "year", "yy", "yyyy" : r = d.Value.AddYears(n)
            Case "month", "mm", "m" : r = d.Value.AddMonths(n)
            Case "week", "wk", "ww" : r = d.Value.AddDays(7 * n)
            Case "hour", "hh" : r = d.Value.AddHours(n)
            Case "minute", "mi", "n" : r = d.Value.AddMinutes(n)
            Case "second", "ss", "s" : r = d.Value.AddSeconds(n)
            ' Parts not listed, such as quarter or millisecond, add days here, whereas SQL Server
            ' adds quarters or milliseconds.
            Case Else : r = d.Value.AddDays(n)
        End Select
        Return Canon(r)
    End Function
End Class

<SqliteFunction(Name:="tsql_datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class FnDateDiff : Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        Dim x = ToDate(a(1)), y = ToDate(a(2))
        If Not x.HasValue OrElse Not y.HasValue Then Return DBNull.Value
        Dim p = x.Value, q = y.Value
        Select Case CStr(a(0))
            Case "year", "yy", "yyyy" : Return CLng(q.Year - p.Year)
            Case "month", "mm", "m" : Return CLng((q.Year - p.Year) * 12 + q.Month - p.Month)
            ' Hours, minutes and seconds count whole elapsed units, so 10:59 to 11:01 gives 0
            ' hours here, whereas SQL Server counts boundaries crossed and gives 1.
            Case "hour", "hh" : Return CLng(Math.Floor((q - p).TotalHours))
            Case "minute", "mi", "n" : Return CLng(Math.Floor((q - p).TotalMinutes))
            Case "second", "ss", "s" : Return CLng(Math.Floor((q - p).TotalSeconds))
            ' Parts not listed, such as week or quarter, return whole days here, whereas SQL
            ' Server counts week or quarter boundaries.
            Case Else : Return CLng((q.Date - p.Date).TotalDays)
        End Select
    End Function
End Class
