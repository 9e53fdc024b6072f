' SQL Server stand-in: turns the T-SQL forms the program sends into MariaDB SQL (tokenizer + small tree rewriter).
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text

Public Class Nd
    Public K As Char   ' w word, q quoted name, s string, n number, p @param, o operator, g (group)
    Public T As String
    Public C As List(Of Nd)
    Sub New(k As Char, t As String, Optional c As List(Of Nd) = Nothing)
        Me.K = k : Me.T = t : Me.C = c
    End Sub
    Function W(s As String) As Boolean
        Return K = "w"c AndAlso String.Equals(T, s, StringComparison.OrdinalIgnoreCase)
    End Function
    Function O(s As String) As Boolean
        Return K = "o"c AndAlso T = s
    End Function
    ReadOnly Property IsName As Boolean
        Get
            Return K = "w"c OrElse K = "q"c
        End Get
    End Property
End Class

Public Class Stmt
    Public Sql As String, Silent As Boolean
    Sub New(s As String, sil As Boolean)
        Sql = s : Silent = sil
    End Sub
End Class

Public Class TSql
    Public TextCols As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Shared ReadOnly SetOpts As New HashSet(Of String)(Split("FMTONLY NO_BROWSETABLE NOCOUNT XACT_ABORT ANSI_NULLS QUOTED_IDENTIFIER ARITHABORT TEXTSIZE LOCK_TIMEOUT TRANSACTION DATEFORMAT CONCAT_NULL_YIELDS_NULL ANSI_WARNINGS ANSI_PADDING ANSI_NULL_DFLT_ON IMPLICIT_TRANSACTIONS ROWCOUNT DEADLOCK_PRIORITY LANGUAGE DATEFIRST NUMERIC_ROUNDABORT CURSOR_CLOSE_ON_COMMIT"), StringComparer.OrdinalIgnoreCase)
    Shared ReadOnly Stops As New HashSet(Of String)(Split("SELECT FROM WHERE AND OR NOT AS ON WHEN THEN ELSE END CASE IN IS LIKE BETWEEN GROUP ORDER BY HAVING UNION ALL JOIN DISTINCT SET VALUES INTO LIMIT ASC DESC OVER PARTITION"), StringComparer.OrdinalIgnoreCase)
    Shared ReadOnly StrFns As New HashSet(Of String)(Split("CONCAT LEFT RIGHT SUBSTRING UPPER LOWER LTRIM RTRIM REPLACE DATE_FORMAT"), StringComparer.OrdinalIgnoreCase)

    Public Shared Function Parse(sql As String) As List(Of Nd)
        Dim stack As New Stack(Of List(Of Nd)), cur As New List(Of Nd)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i), s = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ControlChars.Lf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                i = sql.IndexOf("*/", i + 2) : i = If(i < 0, n, i + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                cur.Add(New Nd("s"c, Quoted(sql, i, "'"c)))
            ElseIf c = "["c OrElse c = """"c OrElse c = "`"c Then
                cur.Add(New Nd("q"c, Quoted(sql, i, If(c = "["c, "]"c, c))))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c OrElse ((sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c)))
                    i += If(sql(i) = "e"c OrElse sql(i) = "E"c, 2, 1)
                End While
                cur.Add(New Nd("n"c, sql.Substring(s, i - s)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_#$@".IndexOf(sql(i)) >= 0) : i += 1 : End While
                cur.Add(New Nd(If(c = "@"c, "p"c, "w"c), sql.Substring(s, i - s)))
            ElseIf c = "("c Then
                stack.Push(cur) : cur = New List(Of Nd) : i += 1
            ElseIf c = ")"c Then
                i += 1
                If stack.Count > 0 Then
                    Dim g As New Nd("g"c, "", cur) : cur = stack.Pop() : cur.Add(g)
                End If
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "!<" OrElse two = "!>" Then
                    cur.Add(New Nd("o"c, two)) : i += 2
                Else
                    cur.Add(New Nd("o"c, c.ToString())) : i += 1
                End If
            End If
        End While
        While stack.Count > 0
            Dim g As New Nd("g"c, "", cur) : cur = stack.Pop() : cur.Add(g)
        End While
        Return cur
    End Function

    Shared Function Quoted(sql As String, ByRef i As Integer, close As Char) As String
        Dim sb As New StringBuilder : i += 1
        While i < sql.Length
            If sql(i) = close Then
                If i + 1 < sql.Length AndAlso sql(i + 1) = close Then sb.Append(close) : i += 2 : Continue While
                i += 1 : Exit While
            End If
            sb.Append(sql(i)) : i += 1
        End While
        Return sb.ToString()
    End Function

    Public Shared Function Render(l As List(Of Nd)) As String
        Dim sb As New StringBuilder, prev As Nd = Nothing
        For Each x In l
            If prev IsNot Nothing AndAlso Not (x.O(".") OrElse x.O(",") OrElse prev.O(".") OrElse (x.K = "g"c AndAlso prev.K = "w"c)) Then sb.Append(" ")
            Select Case x.K
                Case "q"c : sb.Append("`").Append(x.T.Replace("`", "``")).Append("`")
                Case "s"c : sb.Append("'").Append(x.T.Replace("\", "\\").Replace("'", "''")).Append("'")
                Case "g"c : sb.Append("(").Append(Render(x.C)).Append(")")
                Case Else : sb.Append(x.T)
            End Select
            prev = x
        Next
        Return sb.ToString()
    End Function

    ' Splits a batch at ';', before EXEC and around SET options (the client sends "SET FMTONLY ON select ... SET FMTONLY OFF").
    Public Shared Function SplitBatch(l As List(Of Nd)) As List(Of List(Of Nd))
        Dim r As New List(Of List(Of Nd)), cur As New List(Of Nd), i = 0
        While i < l.Count
            Dim x = l(i)
            If x.O(";") OrElse (x.W("SET") AndAlso i + 1 < l.Count AndAlso SetOpts.Contains(l(i + 1).T)) OrElse ((x.W("EXEC") OrElse x.W("EXECUTE")) AndAlso cur.Count > 0) Then
                If cur.Count > 0 Then r.Add(cur) : cur = New List(Of Nd)
                If x.O(";") Then i += 1 : Continue While
                If x.W("SET") Then
                    While i < l.Count AndAlso Not l(i).O(";")
                        cur.Add(l(i)) : i += 1
                        If cur.Count > 2 AndAlso (cur.Last.W("ON") OrElse cur.Last.W("OFF") OrElse cur.Last.K = "n"c) Then Exit While
                    End While
                    r.Add(cur) : cur = New List(Of Nd)
                    Continue While
                End If
            End If
            cur.Add(x) : i += 1
        End While
        If cur.Count > 0 Then r.Add(cur)
        Return r
    End Function

    Shared Function Args(l As List(Of Nd)) As List(Of List(Of Nd))
        Dim r As New List(Of List(Of Nd)) From {New List(Of Nd)}
        For Each x In l
            If x.O(",") Then r.Add(New List(Of Nd)) Else r.Last.Add(x)
        Next
        Return r
    End Function

    Shared Function Join(a As List(Of List(Of Nd))) As List(Of Nd)
        Dim r As New List(Of Nd)
        For Each x In a
            If r.Count > 0 Then r.Add(New Nd("o"c, ","))
            r.AddRange(x)
        Next
        Return r
    End Function

    Shared Function MapType(t As List(Of Nd)) As List(Of Nd)
        Select Case t(0).T.ToUpperInvariant()
            Case "NVARCHAR", "VARCHAR", "NCHAR", "CHAR", "NTEXT", "TEXT" : Return New List(Of Nd) From {New Nd("w"c, "CHAR")}
            Case "INT", "INTEGER", "BIGINT", "SMALLINT", "TINYINT" : Return New List(Of Nd) From {New Nd("w"c, "SIGNED")}
            Case "BIT" : Return New List(Of Nd) From {New Nd("w"c, "UNSIGNED")}
            Case "FLOAT", "REAL" : Return New List(Of Nd) From {New Nd("w"c, "DOUBLE")}
            Case "DATETIME2", "SMALLDATETIME" : Return New List(Of Nd) From {New Nd("w"c, "DATETIME")}
            Case "NUMERIC", "MONEY" : t(0).T = "DECIMAL"
        End Select
        Return t
    End Function

    Shared Function NetFmt(f As String) As String
        Dim map = {"yyyy", "%Y", "yy", "%y", "MMMM", "%M", "MMM", "%b", "MM", "%m", "M", "%c", "dddd", "%W", "ddd", "%a", "dd", "%d", "d", "%e", "HH", "%H", "hh", "%h", "mm", "%i", "ss", "%s", "tt", "%p"}
        Dim sb As New StringBuilder, i = 0
        While i < f.Length
            Dim hit = False
            For k = 0 To map.Length - 1 Step 2
                If String.CompareOrdinal(f, i, map(k), 0, map(k).Length) = 0 Then sb.Append(map(k + 1)) : i += map(k).Length : hit = True : Exit For
            Next
            If Not hit Then sb.Append(If(f(i) = "%"c, "%%", f(i).ToString())) : i += 1
        End While
        Return sb.ToString()
    End Function

    Sub Fix(l As List(Of Nd), pre As List(Of String))
        For Each x In l
            If x.K = "g"c Then Fix(x.C, pre)
        Next
        For j = l.Count - 2 To 0 Step -1
            If l(j).IsName AndAlso l(j).T.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso l(j + 1).O(".") Then l.RemoveRange(j, 2)
        Next
        Dim i = 0
        While i < l.Count
            Dim x = l(i), nx = If(i + 1 < l.Count, l(i + 1), Nothing), g = nx IsNot Nothing AndAlso nx.K = "g"c
            If x.K = "s"c AndAlso Text.RegularExpressions.Regex.IsMatch(x.T, "^\d{1,2}/[A-Za-z]{3}/\d{4}$") Then
                Dim d As DateTime
                If DateTime.TryParseExact(x.T, "d/MMM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then x.T = d.ToString("yyyy-MM-dd")
            End If
            ' @@TRANCOUNT always becomes the number 0 in this stub, whereas SQL Server gives the
            ' count of transactions open on the connection.
            If x.K = "p"c AndAlso x.T.Equals("@@TRANCOUNT", StringComparison.OrdinalIgnoreCase) Then x.K = "n"c : x.T = "0"
            If x.W("IIF") AndAlso g Then x.T = "IF"
            If x.W("ISNULL") AndAlso g Then x.T = "IFNULL"
            If x.W("GETDATE") Then x.T = "NOW"
            If x.W("CAST") AndAlso g Then
                Dim k = nx.C.FindLastIndex(Function(y) y.W("AS"))
                If k >= 0 AndAlso k + 1 < nx.C.Count Then
                    Dim t = MapType(nx.C.GetRange(k + 1, nx.C.Count - k - 1)), e = nx.C.GetRange(0, k)
                    nx.C.RemoveRange(k + 1, nx.C.Count - k - 1) : nx.C.AddRange(t)
                    If t(0).W("DATE") OrElse t(0).W("DATETIME") Then
                        ' SQL Server also reads 'd/MMM/yyyy' text as a date
                        Dim alt As New List(Of Nd)(e) From {New Nd("o"c, ","), New Nd("s"c, "%d/%b/%Y")}
                        x.T = "IFNULL" : nx.C = New List(Of Nd) From {New Nd("w"c, "CAST"), New Nd("g"c, "", nx.C), New Nd("o"c, ","), New Nd("w"c, "STR_TO_DATE"), New Nd("g"c, "", alt)}
                    End If
                End If
            End If
            If x.W("CONVERT") AndAlso g Then
                Dim a = Args(nx.C)
                If a.Count >= 2 Then
                    ' Only the first two CONVERT arguments are kept, so a third argument (the
                    ' style) is ignored in this stub, whereas SQL Server uses it to choose the
                    ' date or number format of the result.
                    x.T = "CAST" : nx.C = a(1) : nx.C.Add(New Nd("w"c, "AS")) : nx.C.AddRange(MapType(a(0)))
                End If
            End If
            If x.W("FORMAT") AndAlso g Then
                Dim a = Args(nx.C)
                If a.Count = 2 AndAlso a(1).Count = 1 AndAlso a(1)(0).K = "s"c Then x.T = "DATE_FORMAT" : a(1)(0).T = NetFmt(a(1)(0).T) : nx.C = Join(a)
            End If
            If x.W("TOP") AndAlso nx IsNot Nothing Then
                l.RemoveRange(i, 2)
                l.Add(New Nd("w"c, "LIMIT")) : l.AddRange(If(g, nx.C, New List(Of Nd) From {nx}))
                Continue While
            End If
            If x.W("COLLATE") AndAlso nx IsNot Nothing Then
                l.RemoveRange(i, 2)
                ' A collation whose name holds neither _CS nor _BIN is dropped, so the comparison
                ' keeps MariaDB's default collation, whereas SQL Server applies the named
                ' collation. Only case-sensitive or binary collations are kept in some form, as
                ' BINARY in front of the operand.
                If nx.T.ToUpperInvariant().Contains("_CS") OrElse nx.T.ToUpperInvariant().Contains("_BIN") Then
                    Dim j = i - 1
                    If j > 0 AndAlso l(j).K = "g"c AndAlso l(j - 1).K = "w"c Then j -= 1
                    While j >= 2 AndAlso l(j - 1).O(".") : j -= 2 : End While
                    l.Insert(Math.Max(j, 0), New Nd("w"c, "BINARY")) : i += 1
                End If
                Continue While
            End If
            ' table-valued function in FROM/JOIN: a MariaDB procedure of that name fills a temporary table of that name
            If (x.W("FROM") OrElse x.W("JOIN")) AndAlso nx IsNot Nothing AndAlso nx.IsName AndAlso i + 2 < l.Count AndAlso l(i + 2).K = "g"c Then
                pre.Add("CALL " & Render(New List(Of Nd) From {nx, l(i + 2)}))
                l.RemoveAt(i + 2)
            End If
            i += 1
        End While
        Plus(l)
    End Sub

    ' "a + 'x' + b" joins text in T-SQL: becomes CONCAT(a, 'x', b) when an operand is text.
    Sub Plus(l As List(Of Nd))
        Dim res As New List(Of Nd), seg As New List(Of Nd)
        For Each x In l
            If (x.K = "o"c AndAlso x.T <> "+" AndAlso x.T <> "-" AndAlso x.T <> "*" AndAlso x.T <> "/" AndAlso x.T <> "." AndAlso x.T <> "%") OrElse (x.K = "w"c AndAlso Stops.Contains(x.T)) Then
                res.AddRange(Cat(seg)) : seg.Clear() : res.Add(x)
            Else
                seg.Add(x)
            End If
        Next
        res.AddRange(Cat(seg))
        l.Clear() : l.AddRange(res)
    End Sub

    Function Cat(seg As List(Of Nd)) As List(Of Nd)
        Dim ops As New List(Of List(Of Nd)) From {New List(Of Nd)}
        For Each x In seg
            If x.O("+") AndAlso ops.Last.Count > 0 Then ops.Add(New List(Of Nd)) Else ops.Last.Add(x)
        Next
        If ops.Count < 2 OrElse Not ops.Any(AddressOf Stringy) Then Return New List(Of Nd)(seg)
        Return New List(Of Nd) From {New Nd("w"c, "CONCAT"), New Nd("g"c, "", Join(ops))}
    End Function

    Function Stringy(op As List(Of Nd)) As Boolean
        If op.Count = 1 Then Return op(0).K = "s"c OrElse (op(0).K = "g"c AndAlso Stringy(op(0).C)) OrElse (op(0).IsName AndAlso TextCols.Contains(op(0).T))
        If op.Count = 2 AndAlso op(0).K = "w"c AndAlso op(1).K = "g"c Then
            If StrFns.Contains(op(0).T) Then Return True
            If op(0).W("CAST") Then Return op(1).C.Last.W("CHAR")
            If op(0).W("IF") Then
                Dim a = Args(op(1).C)
                Return a.Count = 3 AndAlso (Stringy(a(1)) OrElse Stringy(a(2)))
            End If
        End If
        If op.Count = 3 AndAlso op(1).O(".") AndAlso op(2).IsName Then Return TextCols.Contains(op(2).T)
        Return False
    End Function

    Public Function Rewrite(st As List(Of Nd)) As List(Of Stmt)
        Dim pre As New List(Of String), r As New List(Of Stmt)
        ' Anything after BEGIN/COMMIT/ROLLBACK TRAN is cut off, so a transaction or savepoint name
        ' is ignored in this stub. "ROLLBACK TRAN name" therefore undoes the whole transaction,
        ' whereas SQL Server rolls back only to that savepoint.
        If st.Count > 1 AndAlso (st(0).W("BEGIN") OrElse st(0).W("COMMIT") OrElse st(0).W("ROLLBACK")) AndAlso (st(1).W("TRAN") OrElse st(1).W("TRANSACTION")) Then st.RemoveRange(1, st.Count - 1)
        Fix(st, pre)
        For Each p In pre : r.Add(New Stmt(p, True)) : Next
        If st(0).W("MERGE") Then Merge(st, r) Else r.Add(New Stmt(Render(st), False))
        Return r
    End Function

    ' MERGE t AS a USING (src) AS b ON cond WHEN ... -> temporary source table, then DELETE / UPDATE / INSERT.
    Sub Merge(st As List(Of Nd), r As List(Of Stmt))
        Dim i = 1
        If st(i).W("INTO") Then i += 1
        Dim tgt = st(i), ta = st(i) : i += 1
        If st(i).W("AS") Then i += 1
        If Not st(i).W("USING") Then ta = st(i) : i += 1
        i += 1
        Dim src = st(i), sa = st(i) : i += 1
        If st(i).W("AS") Then i += 1
        If Not st(i).W("ON") Then sa = st(i) : i += 1
        Dim cond As New List(Of Nd) : i += 1
        While i < st.Count AndAlso Not st(i).W("WHEN") : cond.Add(st(i)) : i += 1 : End While
        Dim T = Render(New List(Of Nd) From {New Nd("q"c, ta.T)}), S = Render(New List(Of Nd) From {New Nd("q"c, sa.T)}), c = Render(cond)
        Dim tn = Render(New List(Of Nd) From {tgt})
        r.Add(New Stmt("DROP TEMPORARY TABLE IF EXISTS merge_src", True))
        r.Add(New Stmt("CREATE TEMPORARY TABLE merge_src AS " & If(src.K = "g"c, Render(src.C), "SELECT * FROM " & Render(New List(Of Nd) From {src})), True))
        Dim parts(2) As Stmt
        While i < st.Count
            Dim k = i + 1, bySource = False, notM = st(k).W("NOT")
            If notM Then k += 1
            k += 1
            If st(k).W("BY") Then bySource = st(k + 1).W("SOURCE") : k += 2
            k += 1 ' THEN
            Dim act As New List(Of Nd)
            While k < st.Count AndAlso Not st(k).W("WHEN") : act.Add(st(k)) : k += 1 : End While
            i = k
            ' Only three clause forms are carried out: NOT MATCHED BY SOURCE with DELETE, MATCHED
            ' with UPDATE, and NOT MATCHED with INSERT. Any other form, such as WHEN MATCHED THEN
            ' DELETE, is skipped without error, whereas SQL Server runs it.
            If act(0).W("DELETE") AndAlso bySource Then
                parts(0) = (New Stmt("DELETE " & T & " FROM " & tn & " AS " & T & " WHERE NOT EXISTS (SELECT 1 FROM merge_src AS " & S & " WHERE " & c & ")", False))
            ElseIf act(0).W("UPDATE") AndAlso Not notM Then
                parts(1) = (New Stmt("UPDATE " & tn & " AS " & T & " JOIN merge_src AS " & S & " ON " & c & " " & Render(act.Skip(1).ToList()), False))
            ElseIf act(0).W("INSERT") AndAlso notM Then
                parts(2) = (New Stmt("INSERT INTO " & tn & Render(New List(Of Nd) From {act(1)}) & " SELECT " & Render(act(3).C) & " FROM merge_src AS " & S & " WHERE NOT EXISTS (SELECT 1 FROM " & tn & " AS " & T & " WHERE " & c & ")", False))
            End If
        End While
        ' The statements run as DELETE, then UPDATE, then INSERT, whatever order the WHEN clauses
        ' had, and as separate statements rather than SQL Server's single MERGE.
        r.AddRange(parts.Where(Function(p) p IsNot Nothing))
    End Sub
End Class
