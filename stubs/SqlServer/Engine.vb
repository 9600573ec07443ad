' Stand-in for Microsoft SQL Server, used because no SQL Server can be had here (see Program.vb).
' This file runs translated statements on SQLite (Mono.Data.Sqlite) and describes the results
' with SQL Server types taken from the declared column types.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Enum Kind
    Int
    Dec
    Flt
    Bit
    Dtm
    Str
    Bin
End Enum

Friend Class Col
    Public Name, BaseTable, BaseCol As String
    Public IsKey, IsIdent, Typed, NotNull As Boolean
    Public K As Kind = Kind.Str
    Public Size As Integer = 4000   ' bytes for Int, chars for Str (-1 = max)
    Public Prec As Integer = 18, Scale As Integer
End Class

Friend Class Result
    Public Cols As List(Of Col)          ' Nothing: no result set
    Public Rows As New List(Of Object())
    Public Count As Long = -1            ' -1: no row count
    Public CurCmd As Integer
    Public Browse As Boolean
    Public ErrorText As String
End Class

Friend Class Engine
    Shared ReadOnly Gate As New Object
    Shared ColCache As New Dictionary(Of String, List(Of String()))(StringComparer.OrdinalIgnoreCase)
    ReadOnly Db As SqliteConnection
    Public NoCount, FmtOnly, Browse As Boolean
    ReadOnly PendingIdent As New List(Of String())

    Sub New(file As String)
        Db = New SqliteConnection("Data Source=" & file & ";Version=3;")
        Db.Open()
    End Sub

    Sub Close()
        Db.Close()
    End Sub

    ' Runs a batch; stops at the first error (its Result carries ErrorText).
    Function Run(sql As String, prm As Dictionary(Of String, Object)) As List(Of Result)
        Dim res As New List(Of Result)
        For Each st In TSql.Split(TSql.Lex(sql))
            Dim first = TSql.FirstWord(st), second = TSql.FirstWord(st, 2)
            ' Only NOCOUNT, FMTONLY and NO_BROWSETABLE are kept. Every other SET statement is
            ' accepted and has no effect, whereas SQL Server applies it.
            If first = "SET" Then
                Dim onOff = TSql.FirstWord(st, 3) = "ON"
                Select Case second
                    Case "NOCOUNT" : NoCount = onOff
                    Case "FMTONLY" : FmtOnly = onOff
                    Case "NO_BROWSETABLE" : Browse = onOff
                End Select
                Continue For
            End If
            ' USE does not change database and PRINT sends no message. BEGIN, COMMIT and ROLLBACK
            ' TRANSACTION are dropped, so a rollback here undoes nothing, unlike SQL Server.
            If first = "USE" OrElse first = "PRINT" OrElse ((first = "BEGIN" OrElse first = "COMMIT" OrElse first = "ROLLBACK") AndAlso (second = "" OrElse second.StartsWith("TRAN"))) Then Continue For
            If FmtOnly AndAlso first <> "SELECT" Then Continue For
            Try
                SyncLock Gate
                    res.Add(Exec(st, first, prm))
                End SyncLock
            Catch ex As Exception
                Dim msg = ex.Message.Replace(vbCr, "").Split(ControlChars.Lf)
                res.Add(New Result With {.ErrorText = msg(msg.Length - 1)})
                Exit For
            End Try
        Next
        Return res
    End Function

    Function Exec(st As List(Of Tk), first As String, prm As Dictionary(Of String, Object)) As Result
        Dim used As New HashSet(Of String)
        PendingIdent.Clear()
        Dim sql = TSql.Translate(st, Me, prm, used)
        Dim r As New Result With {.Browse = Browse}
        Using cmd = Db.CreateCommand()
            cmd.CommandText = sql
            For Each n In used
                If prm Is Nothing OrElse Not prm.ContainsKey(n) Then Throw New Exception("Must declare the scalar variable ""@" & n & """.")
                cmd.Parameters.AddWithValue("@" & n, ToSqlite(prm(n)))
            Next
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount = 0 Then
                    rd.Close()
                    r.CurCmd = Array.IndexOf({"SELECT", "", "INSERT", "DELETE", "UPDATE"}, first) + &HC1
                    If r.CurCmd >= &HC3 Then
                        If Not NoCount Then r.Count = rd.RecordsAffected
                    Else
                        r.CurCmd = 0
                    End If
                    If first = "CREATE" OrElse first = "ALTER" OrElse first = "DROP" Then AfterDdl()
                    Return r
                End If
                r.CurCmd = &HC1
                r.Cols = Describe(rd)
                If Not FmtOnly Then
                    While rd.Read()
                        Dim row(rd.FieldCount - 1) As Object
                        For i = 0 To row.Length - 1
                            row(i) = Raw(rd, i)
                        Next
                        r.Rows.Add(row)
                    End While
                    If Not NoCount Then r.Count = r.Rows.Count
                End If
            End Using
        End Using
        For i = 0 To r.Cols.Count - 1
            Infer(r.Cols(i), r.Rows, i)
        Next
        Return r
    End Function

    Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return CDate(v).ToString(TSql.DateFmt, CultureInfo.InvariantCulture)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function

    ' Mono.Data.Sqlite converts by declared type and throws on text it cannot read (e.g. '' in a datetime column)
    Shared Function Raw(rd As SqliteDataReader, i As Integer) As Object
        If rd.IsDBNull(i) Then Return DBNull.Value
        Try
            Return rd.GetValue(i)
        Catch
        End Try
        Try
            Return rd.GetString(i)
        Catch
            Return DBNull.Value
        End Try
    End Function

    Function Describe(rd As SqliteDataReader) As List(Of Col)
        Dim cols As New List(Of Col), sch As DataTable = Nothing
        Try
            sch = rd.GetSchemaTable()
        Catch
        End Try
        For i = 0 To rd.FieldCount - 1
            Dim c As New Col With {.Name = rd.GetName(i), .BaseTable = "", .BaseCol = ""}
            If sch IsNot Nothing AndAlso i < sch.Rows.Count Then
                Dim s = sch.Rows(i)
                c.BaseTable = If(TryCast(s("BaseTableName"), String), "")
                c.BaseCol = If(TryCast(s("BaseColumnName"), String), "")
                c.IsKey = s("IsKey") IsNot DBNull.Value AndAlso CBool(s("IsKey"))
                c.IsIdent = s("IsAutoIncrement") IsNot DBNull.Value AndAlso CBool(s("IsAutoIncrement"))
                c.NotNull = s("AllowDBNull") IsNot DBNull.Value AndAlso Not CBool(s("AllowDBNull"))
            End If
            Dim decl = If(rd.GetDataTypeName(i), "")
            If c.BaseTable <> "" AndAlso decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) Then
                Dim cs = Columns(c.BaseTable)
                Dim d = If(cs Is Nothing, Nothing, cs.Find(Function(x) x(0).Equals(c.BaseCol, StringComparison.OrdinalIgnoreCase)))
                decl = If(d IsNot Nothing AndAlso d(2) IsNot Nothing, d(2), "int")
            End If
            SetType(c, decl)
            cols.Add(c)
        Next
        Return cols
    End Function

    Shared Sub SetType(c As Col, decl As String)
        Dim m = Regex.Match(decl.ToLowerInvariant(), "^\s*([a-z0-9_ ]+?)\s*(?:\(\s*(-?\w+)\s*(?:,\s*(\d+)\s*)?\))?\s*$")
        If Not m.Success Then Return
        Dim a1 = m.Groups(2).Value, a2 = m.Groups(3).Value
        c.Typed = True
        Select Case m.Groups(1).Value
            Case "bigint" : c.K = Kind.Int : c.Size = 8
            Case "int", "integer" : c.K = Kind.Int : c.Size = 4
            Case "smallint" : c.K = Kind.Int : c.Size = 2
            Case "tinyint" : c.K = Kind.Int : c.Size = 1
            Case "bit" : c.K = Kind.Bit
            Case "decimal", "numeric", "dec"
                c.K = Kind.Dec : c.Prec = If(a1 = "", 18, CInt(a1)) : c.Scale = If(a2 = "", 0, CInt(a2))
            Case "money" : c.K = Kind.Dec : c.Prec = 19 : c.Scale = 4
            Case "smallmoney" : c.K = Kind.Dec : c.Prec = 10 : c.Scale = 4
            Case "float", "real", "double", "double precision" : c.K = Kind.Flt
            Case "datetime", "smalldatetime", "date", "datetime2" : c.K = Kind.Dtm
            Case "nvarchar", "varchar", "nchar", "char", "sysname", "uniqueidentifier"
                c.K = Kind.Str : c.Size = If(a1 = "" OrElse a1 = "max" OrElse CInt(a1) < 0, If(a1 = "", 4000, -1), CInt(a1))
            Case "text", "ntext", "xml" : c.K = Kind.Str : c.Size = -1
            Case "varbinary", "binary", "image", "blob" : c.K = Kind.Bin
            Case Else : c.Typed = False
        End Select
    End Sub

    ' Expressions have no declared type: take it from the values. Also widens text sizes and
    ' decimal precision to what the values need.
    Shared Sub Infer(c As Col, rows As List(Of Object()), i As Integer)
        If c.NotNull AndAlso rows.Exists(Function(r) IsDBNull(r(i))) Then c.NotNull = False   ' e.g. outer joins
        ' A column with no declared type takes its type from the returned values. The same
        ' expression can therefore come back as different types, and with no rows it stays the
        ' default nvarchar(4000). SQL Server derives an expression's type from the query itself.
        If Not c.Typed Then
            Dim anyStr = False, anyDbl = False, anyLong = False, anyBin = False, big = False, allDate = True
            For Each r In rows
                Dim v = r(i)
                If TypeOf v Is String Then
                    anyStr = True
                    If Not Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$") Then allDate = False
                ElseIf TypeOf v Is Double Then
                    anyDbl = True
                ElseIf TypeOf v Is Long Then
                    anyLong = True : If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
                ElseIf TypeOf v Is Byte() Then
                    anyBin = True
                End If
            Next
            If anyBin Then
                c.K = Kind.Bin
            ElseIf anyStr Then
                c.K = If(allDate AndAlso Not anyDbl AndAlso Not anyLong, Kind.Dtm, Kind.Str)
            ElseIf anyDbl Then
                c.K = Kind.Flt
            ElseIf anyLong Then
                c.K = Kind.Int : c.Size = If(big, 8, 4)
            End If
        End If
        ' SQLite does not enforce declared lengths, so a text column is widened to 4000 or max
        ' when a value is longer than its declared size. SQL Server would have rejected such a
        ' value when it was stored.
        If c.K = Kind.Str AndAlso c.Size >= 0 Then
            For Each r In rows
                If Not IsDBNull(r(i)) Then
                    Dim n = TSql.AsText(r(i)).Length
                    If n > c.Size Then c.Size = If(n > 4000, -1, 4000)
                End If
            Next
        ElseIf c.K = Kind.Dec Then
            ' Decimal precision is raised in the same way, up to 38, to fit the integer digits of
            ' the stored values. SQL Server keeps the declared precision.
            For Each r In rows
                Dim d As Decimal
                If Not IsDBNull(r(i)) AndAlso Decimal.TryParse(TSql.AsText(r(i)), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
                    Dim digits = Decimal.Truncate(Math.Abs(d)).ToString(CultureInfo.InvariantCulture).Length + c.Scale
                    If digits > c.Prec Then c.Prec = Math.Min(38, digits)
                End If
            Next
        End If
    End Sub

    ' Columns of a table or view: name, declared type, T-SQL type of the identity column (else Nothing)
    Function Columns(tbl As String) As List(Of String())
        If ColCache.ContainsKey(tbl) Then Return ColCache(tbl)
        Dim idents As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE name = '_identity_types'"
            If cmd.ExecuteScalar() IsNot Nothing Then
                cmd.CommandText = "SELECT col, typ FROM _identity_types WHERE tbl = @t"
                cmd.Parameters.AddWithValue("@t", tbl)
                Using rd = cmd.ExecuteReader()
                    While rd.Read() : idents(rd.GetString(0)) = rd.GetString(1) : End While
                End Using
            End If
        End Using
        Dim cols As New List(Of String())
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "PRAGMA table_info([" & tbl & "])"
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim name = Convert.ToString(rd("name")), ty = Convert.ToString(rd("type"))
                    Dim isId = Convert.ToInt64(rd("pk")) > 0 AndAlso ty.Equals("INTEGER", StringComparison.OrdinalIgnoreCase)
                    cols.Add({name, ty, If(isId, If(idents.ContainsKey(name), idents(name), "int"), Nothing)})
                End While
            End Using
        End Using
        If cols.Count = 0 Then cols = Nothing
        ColCache(tbl) = cols
        Return cols
    End Function

    Sub NoteIdentity(tbl As String, col As String, ty As String)
        PendingIdent.Add({tbl, col, ty})
    End Sub

    Sub AfterDdl()
        ColCache = New Dictionary(Of String, List(Of String()))(StringComparer.OrdinalIgnoreCase)
        If PendingIdent.Count = 0 Then Return
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "CREATE TABLE IF NOT EXISTS _identity_types (tbl TEXT, col TEXT, typ TEXT)"
            cmd.ExecuteNonQuery()
            For Each p In PendingIdent
                cmd.CommandText = "INSERT INTO _identity_types VALUES (@t, @c, @y)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@t", p(0)) : cmd.Parameters.AddWithValue("@c", p(1)) : cmd.Parameters.AddWithValue("@y", p(2))
                cmd.ExecuteNonQuery()
            Next
        End Using
        PendingIdent.Clear()
    End Sub
End Class
