' Stand-in for Microsoft SQL Server, used because no SQL Server can be had here (see Program.vb).
' This file turns the T-SQL that the program sends into SQLite's dialect, and adds the T-SQL
' functions SQLite lacks (CONVERT, GETDATE, LEN, CONCAT) as SQLite functions.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Class Tk
    Public K As Char   ' w space, s string, i word, q [quoted], n number, p @param, v @@var, o operator, ( ) , ; .
    Public T As String
    Sub New(k As Char, t As String)
        Me.K = k : Me.T = t
    End Sub
    Function Kw(word As String) As Boolean
        Return K = "i"c AndAlso String.Equals(T, word, StringComparison.OrdinalIgnoreCase)
    End Function
End Class

Friend Module TSql
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ReadOnly SetOptions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "FMTONLY", "NO_BROWSETABLE", "NOCOUNT", "ANSI_NULLS", "ANSI_PADDING", "ANSI_WARNINGS", "ARITHABORT",
        "CONCAT_NULL_YIELDS_NULL", "QUOTED_IDENTIFIER", "NUMERIC_ROUNDABORT", "XACT_ABORT", "DATEFORMAT",
        "DATEFIRST", "LANGUAGE", "TEXTSIZE", "ROWCOUNT", "TRANSACTION", "IMPLICIT_TRANSACTIONS", "LOCK_TIMEOUT",
        "DEADLOCK_PRIORITY", "STATISTICS", "CURSOR_CLOSE_ON_COMMIT", "ANSI_NULL_DFLT_ON", "ANSI_DEFAULTS", "IDENTITY_INSERT"}
    ReadOnly ChainStops As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "AND", "OR", "NOT", "LIKE", "AS", "FROM", "WHERE", "SELECT", "THEN", "ELSE", "WHEN", "END", "ON", "IN", "IS",
        "BETWEEN", "ORDER", "GROUP", "BY", "HAVING", "VALUES", "SET", "CASE", "DISTINCT", "UNION", "JOIN", "ESCAPE", "ALL"}
    ReadOnly Compares As String() = {"=", "<", ">", "<=", ">=", "<>", "!=", "!<", "!>"}

    ' ---- lexing ----
    Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    Function Lex(s As String) As List(Of Tk)
        Dim r As New List(Of Tk), i = 0, n = s.Length
        While i < n
            Dim c = s(i), j = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < n AndAlso Char.IsWhiteSpace(s(j)) : j += 1 : End While
                r.Add(New Tk("w"c, s.Substring(i, j - i)))
            ElseIf c = "-"c AndAlso j < n AndAlso s(j) = "-"c Then
                j = s.IndexOf(ControlChars.Lf, i) : If j < 0 Then j = n
                r.Add(New Tk("w"c, " "))
            ElseIf c = "/"c AndAlso j < n AndAlso s(j) = "*"c Then
                j = s.IndexOf("*/", i + 2, StringComparison.Ordinal) : j = If(j < 0, n, j + 2)
                r.Add(New Tk("w"c, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < n AndAlso s(j) = "'"c) Then
                Dim st = If(c = "'"c, i, i + 1)
                j = st + 1
                Do
                    While j < n AndAlso s(j) <> "'"c : j += 1 : End While
                    If j + 1 < n AndAlso s(j + 1) = "'"c Then j += 2 Else Exit Do
                Loop
                j = Math.Min(j + 1, n)
                r.Add(New Tk("s"c, s.Substring(st, j - st)))
            ElseIf c = "["c OrElse c = """"c Then
                j = s.IndexOf(If(c = "["c, "]"c, """"c), j) : j = If(j < 0, n, j + 1)
                r.Add(New Tk("q"c, s.Substring(i, j - i)))
            ElseIf c = "@"c Then
                If j < n AndAlso s(j) = "@"c Then j += 1
                While j < n AndAlso IsWordChar(s(j)) : j += 1 : End While
                r.Add(New Tk(If(j > i + 1 AndAlso s(i + 1) = "@"c, "v"c, "p"c), s.Substring(i, j - i)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While j < n AndAlso IsWordChar(s(j)) : j += 1 : End While
                r.Add(New Tk("i"c, s.Substring(i, j - i)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < n AndAlso Char.IsDigit(s(j))) Then
                While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                r.Add(New Tk("n"c, s.Substring(i, j - i)))
            ElseIf "(),;.".IndexOf(c) >= 0 Then
                r.Add(New Tk(c, c.ToString()))
            Else
                If j < n AndAlso Array.IndexOf({"<=", ">=", "<>", "!=", "!<", "!>", "||"}, s.Substring(i, 2)) >= 0 Then j += 1
                r.Add(New Tk("o"c, s.Substring(i, j - i)))
            End If
            i = j
        End While
        Return r
    End Function

    Function Nx(t As List(Of Tk), i As Integer) As Integer
        For m = i + 1 To t.Count - 1
            If t(m).K <> "w"c Then Return m
        Next
        Return -1
    End Function

    Function Pv(t As List(Of Tk), i As Integer) As Integer
        For m = i - 1 To 0 Step -1
            If t(m).K <> "w"c Then Return m
        Next
        Return -1
    End Function

    ' index of the ")" that closes the "(" at i
    Function Close(t As List(Of Tk), i As Integer) As Integer
        Dim d = 0
        For m = i To t.Count - 1
            If t(m).K = "("c Then d += 1
            If t(m).K = ")"c Then d -= 1 : If d = 0 Then Return m
        Next
        Return t.Count
    End Function

    Function Join(t As List(Of Tk), a As Integer, b As Integer, Optional noSpace As Boolean = False) As String
        Dim sb As New StringBuilder
        For m = a To Math.Min(b, t.Count) - 1
            If Not (noSpace AndAlso t(m).K = "w"c) Then sb.Append(t(m).T)
        Next
        Return sb.ToString()
    End Function

    Function Unq(s As String) As String
        If s.Length > 1 AndAlso (s(0) = "["c OrElse s(0) = """"c) Then Return s.Substring(1, s.Length - 2)
        Return s
    End Function

    ' comma-separated parts of the list inside the "(" at p: (start, end) pairs
    Function Parts(t As List(Of Tk), p As Integer) As List(Of Integer())
        Dim r As New List(Of Integer()), e = Close(t, p), a = p + 1, d = 0
        For m = p + 1 To e
            If m = e OrElse (d = 0 AndAlso t(m).K = ","c) Then r.Add({a, m}) : a = m + 1 : Continue For
            If t(m).K = "("c Then d += 1
            If t(m).K = ")"c Then d -= 1
        Next
        Return r
    End Function

    ' Splits a batch into statements at ";" and before SET options (the client's FMTONLY suffix has no ";").
    Function Split(t As List(Of Tk)) As List(Of List(Of Tk))
        Dim res As New List(Of List(Of Tk)), cur As New List(Of Tk), d = 0
        For i = 0 To t.Count - 1
            Dim k = t(i)
            If k.K = "("c Then d += 1
            If k.K = ")"c Then d -= 1
            Dim cut = d = 0 AndAlso k.K = ";"c
            If d = 0 AndAlso k.Kw("SET") AndAlso Nx(cur, -1) >= 0 Then
                Dim j = Nx(t, i)
                cut = j >= 0 AndAlso t(j).K = "i"c AndAlso SetOptions.Contains(t(j).T)
            End If
            If cut Then
                If Nx(cur, -1) >= 0 Then res.Add(cur)
                cur = New List(Of Tk)
                If k.K = ";"c Then Continue For
            End If
            cur.Add(k)
        Next
        If Nx(cur, -1) >= 0 Then res.Add(cur)
        Return res
    End Function

    Function FirstWord(t As List(Of Tk), Optional n As Integer = 1) As String
        Dim i = -1
        For c = 1 To n
            i = Nx(t, i) : If i < 0 Then Return ""
        Next
        Return t(i).T.ToUpperInvariant()
    End Function

    ' ---- translation of one statement ----
    Function Translate(st As List(Of Tk), cx As Engine, prm As Dictionary(Of String, Object), used As HashSet(Of String)) As String
        Dim t As New List(Of Tk)(st)
        Dim first = FirstWord(t), isDdl = first = "CREATE" OrElse first = "ALTER"
        Dim i = 0
        While i < t.Count
            Dim k = t(i), j = Nx(t, i)
            If (k.Kw("dbo") OrElse (k.K = "q"c AndAlso k.T.Equals("[dbo]", StringComparison.OrdinalIgnoreCase))) AndAlso i + 1 < t.Count AndAlso t(i + 1).K = "."c Then
                t.RemoveRange(i, 2) : Continue While
            ElseIf k.K = "v"c Then
                Select Case k.T.ToUpperInvariant()
                    Case "@@IDENTITY" : t(i) = New Tk("i"c, "last_insert_rowid()")
                End Select
            ElseIf k.K = "p"c Then
                Dim name = k.T.Substring(1).ToLowerInvariant()
                used.Add(name) : t(i) = New Tk("p"c, "@" & name)
            ElseIf k.K = "i"c AndAlso j >= 0 AndAlso t(j).K = "("c Then
                Select Case k.T.ToUpperInvariant()
                    Case "ISNULL" : t(i) = New Tk("i"c, "ifnull")
                    ' SQL Server's SCOPE_IDENTITY sees only inserts in the current scope and gives
                    ' NULL when there were none. SQLite's last_insert_rowid reports the
                    ' connection's last insert anywhere and gives 0 before any insert.
                    Case "SCOPE_IDENTITY" : t(i) = New Tk("i"c, "last_insert_rowid")
                    Case "GETDATE" : If isDdl Then t(i) = New Tk("i"c, "datetime('now','localtime')") : t.RemoveRange(j, Close(t, j) - j + 1)
                    Case "CONVERT"
                        Dim p = Parts(t, j)
                        If p.Count > 1 Then
                            Dim ty = Join(t, p(0)(0), p(0)(1), True)
                            t.RemoveRange(p(0)(0), p(0)(1) - p(0)(0))
                            t.Insert(j + 1, New Tk("s"c, "'" & ty & "'"))
                        End If
                    Case "CAST"
                        Dim e = Close(t, j), a = -1, d = 0
                        For m = j + 1 To e - 1
                            If t(m).K = "("c Then d += 1
                            If t(m).K = ")"c Then d -= 1
                            If d = 0 AndAlso t(m).Kw("AS") Then a = m
                        Next
                        If a > 0 Then
                            Dim ty = Join(t, a + 1, e, True), ex = t.GetRange(j + 1, a - j - 1)
                            t.RemoveRange(j + 1, e - j - 1)
                            ex.InsertRange(0, {New Tk("s"c, "'" & ty & "'"), New Tk(","c, ",")})
                            t.InsertRange(j + 1, ex)
                            t(i) = New Tk("i"c, "convert")
                        End If
                End Select
            End If
            i += 1
        End While
        TopToLimit(t)
        PlusToConcat(t, prm)
        If first = "CREATE" AndAlso FirstWord(t, 2) = "TABLE" Then Return CreateTable(t, cx)
        If first = "INSERT" Then FixInsert(t, cx)
        Return Join(t, 0, t.Count)
    End Function

    ' SELECT [DISTINCT] TOP n ... -> SELECT ... LIMIT n (at the end of the same query level)
    Sub TopToLimit(t As List(Of Tk))
        Dim again = True
        While again
            again = False
            For i = 0 To t.Count - 1
                Dim p = Pv(t, i)
                If Not (t(i).Kw("TOP") AndAlso p >= 0 AndAlso (t(p).Kw("SELECT") OrElse t(p).Kw("DISTINCT") OrElse t(p).Kw("ALL"))) Then Continue For
                Dim j = Nx(t, i), last = j, n = t(j).T
                If t(j).K = "("c Then last = Close(t, j) : n = Join(t, j + 1, last, True)
                Dim q = Nx(t, last), pct = q >= 0 AndAlso t(q).Kw("PERCENT")
                If pct Then last = q
                Dim d = 0, m = last + 1
                While m < t.Count
                    If t(m).K = "("c Then d += 1
                    If t(m).K = ")"c Then
                        If d = 0 Then Exit While
                        d -= 1
                    End If
                    m += 1
                End While
                ' With PERCENT, TOP is removed and no LIMIT is added, so this stub returns every
                ' row. SQL Server returns only that percentage of the rows.
                If Not pct Then t.Insert(m, New Tk("i"c, " LIMIT " & n & " "))
                t.RemoveRange(i, last - i + 1)
                again = True
                Exit For
            Next
        End While
    End Sub

    Function IsStop(k As Tk) As Boolean
        Return k.K = ","c OrElse k.K = ";"c OrElse (k.K = "o"c AndAlso Array.IndexOf(Compares, k.T) >= 0) OrElse (k.K = "i"c AndAlso ChainStops.Contains(k.T))
    End Function

    ' a + b where an operand of the chain is a string literal or string parameter -> a || b
    Sub PlusToConcat(t As List(Of Tk), prm As Dictionary(Of String, Object))
        For i = 0 To t.Count - 1
            If Not (t(i).K = "o"c AndAlso t(i).T = "+") Then Continue For
            Dim a = i - 1, d = 0
            While a >= 0
                If t(a).K = ")"c Then d += 1
                If t(a).K = "("c Then
                    If d = 0 Then Exit While
                    d -= 1
                End If
                If d = 0 AndAlso IsStop(t(a)) Then Exit While
                a -= 1
            End While
            Dim b = i + 1 : d = 0
            While b < t.Count
                If t(b).K = "("c Then d += 1
                If t(b).K = ")"c Then
                    If d = 0 Then Exit While
                    d -= 1
                End If
                If d = 0 AndAlso IsStop(t(b)) Then Exit While
                b += 1
            End While
            Dim str = False : d = 0
            For m = a + 1 To b - 1
                If t(m).K = "("c Then d += 1
                If t(m).K = ")"c Then d -= 1
                If d = 0 AndAlso (t(m).K = "s"c OrElse (t(m).K = "p"c AndAlso prm IsNot Nothing AndAlso prm.ContainsKey(t(m).T.Substring(1)) AndAlso TypeOf prm(t(m).T.Substring(1)) Is String)) Then str = True
            Next
            If Not str Then Continue For
            d = 0
            For m = a + 1 To b - 1
                If t(m).K = "("c Then d += 1
                If t(m).K = ")"c Then d -= 1
                If d = 0 AndAlso t(m).K = "o"c AndAlso t(m).T = "+" Then t(m) = New Tk("o"c, "||")
            Next
        Next
    End Sub

    Function IsDateType(ty As String) As Boolean
        Dim l = ty.ToLowerInvariant()
        Return l.StartsWith("date") OrElse l.StartsWith("smalldatetime")
    End Function

    Sub WrapDate(t As List(Of Tk), a As Integer, b As Integer)
        t.Insert(b, New Tk(")"c, ")"))
        t.Insert(a, New Tk("i"c, "convert('datetime', "))
    End Sub

    ' Positional INSERT gets the non-identity column list; values for datetime columns are
    ' normalised ('' -> 1900-01-01, dd/MM/yyyy -> yyyy-MM-dd HH:mm:ss) as SQL Server stores them.
    Sub FixInsert(t As List(Of Tk), cx As Engine)
        Dim f = Nx(t, -1), j = Nx(t, f)
        If j < 0 Then Return
        If t(j).Kw("INTO") Then j = Nx(t, j)
        If j < 0 Then Return
        Dim cols = cx.Columns(Unq(t(j).T))
        If cols Is Nothing Then Return
        Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each c In cols : types(c(0)) = c(1) : Next
        Dim k = Nx(t, j), names As New List(Of String), addList = False, v As Integer
        If k >= 0 AndAlso t(k).K = "("c Then
            For Each p In Parts(t, k) : names.Add(Unq(Join(t, p(0), p(1), True))) : Next
            v = Nx(t, Close(t, k))
        Else
            For Each c In cols
                If c(2) Is Nothing Then names.Add(c(0))
            Next
            addList = True : v = k
        End If
        If v < 0 OrElse Not t(v).Kw("VALUES") Then
            If addList Then t.Insert(j + 1, New Tk("i"c, " (" & String.Join(", ", names) & ")"))
            Return
        End If
        Dim tuples As New List(Of Integer), m = Nx(t, v)
        While m >= 0 AndAlso t(m).K = "("c
            tuples.Add(m) : m = Nx(t, Close(t, m))
            If m >= 0 AndAlso t(m).K = ","c Then m = Nx(t, m) Else Exit While
        End While
        For x = tuples.Count - 1 To 0 Step -1
            Dim ps = Parts(t, tuples(x))
            For y = ps.Count - 1 To 0 Step -1
                If y < names.Count AndAlso types.ContainsKey(names(y)) AndAlso IsDateType(types(names(y))) Then WrapDate(t, ps(y)(0), ps(y)(1))
            Next
        Next
        If addList Then t.Insert(j + 1, New Tk("i"c, " (" & String.Join(", ", names) & ")"))
    End Sub

    ' CREATE TABLE: IDENTITY -> INTEGER PRIMARY KEY AUTOINCREMENT (its T-SQL type is noted aside),
    ' other columns keep their declared T-SQL type; text columns compare case-insensitively.
    Function CreateTable(t As List(Of Tk), cx As Engine) As String
        Dim j = Nx(t, Nx(t, Nx(t, -1))), tbl = Unq(t(j).T), p = Nx(t, j)
        Dim cols As New List(Of String), cons As New List(Of String), ident As String = Nothing
        For Each pr In Parts(t, p)
            Dim part = t.GetRange(pr(0), pr(1) - pr(0)), a = Nx(part, -1)
            If a < 0 Then Continue For
            If part(a).K = "i"c AndAlso Array.IndexOf({"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"}, part(a).T.ToUpperInvariant()) >= 0 Then
                cons.Add(Join(part, 0, part.Count)) : Continue For
            End If
            Dim name = Unq(part(a).T), b = Nx(part, a), ty = part(b).T, c = Nx(part, b), rest = ""
            If c >= 0 AndAlso part(c).K = "("c Then
                Dim ce = Close(part, c)
                ty &= "(" & Join(part, c + 1, ce, True) & ")"
                c = Nx(part, ce)
            End If
            If c >= 0 Then rest = Regex.Replace(Join(part, c, part.Count), "COLLATE\s+\w+", "", RegexOptions.IgnoreCase)
            If part.Exists(Function(x) x.Kw("IDENTITY")) Then
                ident = name
                cx.NoteIdentity(tbl, name, Unq(ty).ToLowerInvariant())
                cols.Add("[" & name & "] INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                ty = Regex.Replace(Unq(ty), "\(\s*max\s*\)", "(-1)", RegexOptions.IgnoreCase)
                Dim isText = Regex.IsMatch(ty, "char|text|sysname", RegexOptions.IgnoreCase)
                cols.Add("[" & name & "] " & ty & If(isText, " COLLATE NOCASE ", " ") & rest)
            End If
        Next
        For Each c In cons
            If ident IsNot Nothing AndAlso Regex.IsMatch(c, "PRIMARY\s+KEY\s*\(\s*\[?" & Regex.Escape(ident) & "\]?(\s+(ASC|DESC))?\s*\)", RegexOptions.IgnoreCase) Then Continue For
            cols.Add(c)
        Next
        Return "CREATE TABLE [" & tbl & "] (" & String.Join(", ", cols) & ")"
    End Function

    ' ---- values ----
    ReadOnly Styles As New Dictionary(Of Integer, String) From {
        {23, "yyyy-MM-dd"}, {101, "MM/dd/yyyy"}, {103, "dd/MM/yyyy"}, {106, "dd MMM yyyy"}, {108, "HH:mm:ss"},
        {111, "yyyy/MM/dd"}, {112, "yyyyMMdd"}, {120, "yyyy-MM-dd HH:mm:ss"}, {121, "yyyy-MM-dd HH:mm:ss.fff"}}
    ReadOnly IsoFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyyMMdd", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss"}
    ReadOnly DmyFormats As String() = {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "d/M/yyyy h:mm:ss tt", "d-MMM-yyyy",
        "d-MMM-yyyy H:mm:ss", "d MMM yyyy", "d MMM yyyy H:mm:ss", "MMM d yyyy", "MMM d yyyy h:mmtt", "d.M.yyyy", "d-M-yyyy", "d/M/yy"}
    Public Const DateFmt As String = "yyyy-MM-dd HH:mm:ss"
    Public ReadOnly Zero As New DateTime(1900, 1, 1)

    ' text or number -> date; '' is 1900-01-01 as on SQL Server; Nothing when not a date
    Function ToDate(v As Object, Optional style As Integer = -1) As DateTime?
        If TypeOf v Is DateTime Then Return CType(v, DateTime)
        If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer OrElse TypeOf v Is Decimal Then Return Zero.AddDays(CDbl(v))
        Dim s = Convert.ToString(v, Inv).Trim(), d As DateTime
        If s = "" Then Return Zero
        If DateTime.TryParseExact(s, IsoFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParseExact(s, If(style = 101, {"M/d/yyyy", "M/d/yyyy H:mm:ss"}, DmyFormats), Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        ' SQL Server's hh:mi:ss:mmm form, month first as us_english reads it
        If DateTime.TryParseExact(s, "M/d/yyyy H:mm:ss:fff", Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Return Nothing
    End Function

    Function AsText(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        If TypeOf v Is DateTime Then Return CDate(v).ToString(DateFmt, Inv)
        If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(CType(v, Byte()))
        Return Convert.ToString(v, Inv)
    End Function

    ' CONVERT(type, value[, style]) as SQLite sees it: convert('type', value[, style])
    Function ConvertTo(ty As String, v As Object, style As Integer) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        Dim m = Regex.Match(ty.ToLowerInvariant(), "^\[?(\w+)\]?(?:\((\w+|-?\d+)(?:,(\d+))?\))?")
        Dim arg1 = m.Groups(2).Value, arg2 = m.Groups(3).Value
        Select Case m.Groups(1).Value
            Case "int", "integer", "bigint", "smallint", "tinyint"
                If TypeOf v Is Long Then Return v
                If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
                Dim s = AsText(v).Trim(), x As Long
                If s = "" Then Return 0L
                ' Text beyond the range of the named type, such as 300 for tinyint, is accepted
                ' here as any Long. SQL Server raises an arithmetic overflow instead.
                If Long.TryParse(s, NumberStyles.Integer, Inv, x) Then Return x
                ' Text that is not an integer gives NULL in this stub. SQL Server raises a
                ' conversion error for it.
                Return DBNull.Value
            Case "decimal", "numeric", "money", "smallmoney", "float", "real"
                Dim x As Double
                If TypeOf v Is Long OrElse TypeOf v Is Double Then
                    x = CDbl(v)
                ElseIf Not Double.TryParse(AsText(v).Trim(), NumberStyles.Float, Inv, x) Then
                    ' As with integers, text that cannot be parsed gives NULL here, where SQL
                    ' Server fails with a conversion error.
                    Return DBNull.Value
                End If
                Dim base = m.Groups(1).Value
                If base.EndsWith("money") Then x = Math.Round(x, 4)
                If base = "decimal" OrElse base = "numeric" Then x = Math.Round(x, If(arg2 = "", 0, CInt(arg2)))
                ' The result is always a Double. So decimal and numeric lose exactness beyond
                ' double precision, and real is not narrowed to single precision as it is on SQL
                ' Server.
                Return x
            Case "bit"
                If TypeOf v Is Long Then Return If(CLng(v) <> 0, 1L, 0L)
                Dim s = AsText(v).Trim().ToLowerInvariant()
                ' Any text other than the listed false forms becomes 1 here. SQL Server raises a
                ' conversion error for bit from text such as 'yes'.
                Return If(s = "true" OrElse (s <> "false" AndAlso s <> "0" AndAlso s <> ""), 1L, 0L)
            Case "datetime", "smalldatetime", "date", "datetime2"
                Dim d = ToDate(v, style)
                If d Is Nothing Then Return DBNull.Value
                ' Dates come back as text cut to whole seconds, not as a datetime value, and
                ' unparseable input gives NULL. SQL Server keeps fractional seconds and raises a
                ' conversion error for bad input.
                Return If(m.Groups(1).Value = "date", d.Value.Date, d.Value).ToString(DateFmt, Inv)
            Case "nvarchar", "varchar", "nchar", "char", "text", "ntext"
                Dim s = AsText(v)
                ' Without a style, a date keeps the yyyy-MM-dd HH:mm:ss text, and styles not
                ' listed are ignored. On SQL Server, style 0 is the default and gives the mon dd
                ' yyyy hh:miAM form.
                If style >= 0 AndAlso Styles.ContainsKey(style) AndAlso Regex.IsMatch(s, "^\d{4}-\d\d-\d\d") Then
                    Dim d = ToDate(s)
                    If d IsNot Nothing Then s = d.Value.ToString(Styles(style), Inv)
                End If
                Dim n As Integer
                ' With no length given, the text is left whole. SQL Server's CONVERT and CAST to a
                ' character type without a length cut it to 30 characters.
                If Integer.TryParse(arg1, n) AndAlso n > 0 AndAlso s.Length > n Then s = s.Substring(0, n)
                Return s
        End Select
        Return v
    End Function
End Module

<SqliteFunction(Name:="convert", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class FnConvert
    Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        Return TSql.ConvertTo(Convert.ToString(a(0)), a(1), If(a.Length > 2 AndAlso Not IsDBNull(a(2)), CInt(a(2)), -1))
    End Function
End Class

<SqliteFunction(Name:="getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class FnGetDate
    Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        ' Returns text cut to whole seconds rather than a datetime, so the milliseconds that SQL
        ' Server's GETDATE carries are dropped.
        Return DateTime.Now.ToString(TSql.DateFmt, CultureInfo.InvariantCulture)
    End Function
End Class

<SqliteFunction(Name:="len", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FnLen
    Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        If IsDBNull(a(0)) Then Return DBNull.Value
        Return CLng(TSql.AsText(a(0)).TrimEnd(" "c).Length)
    End Function
End Class

<SqliteFunction(Name:="concat", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class FnConcat
    Inherits SqliteFunction
    Public Overrides Function Invoke(a() As Object) As Object
        Dim sb As New StringBuilder
        For Each v In a
            If Not IsDBNull(v) Then sb.Append(TSql.AsText(v))
        Next
        Return sb.ToString()
    End Function
End Class
